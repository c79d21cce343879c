' Defines the message bodies exchanged with a SOAP licensing service. The request bodies carry an
' administrator email and an authentication string plus each operation's own arguments. The two
' response bodies return a result object along with paging counts. Every class is a data contract,
' and the DataContractSerializer writes and reads its fields in the sequence set by each Order
' value, so element order on the wire follows Order rather than field position. String fields are
' left out when Nothing, while numeric and Boolean fields are always written.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Runtime.Serialization

Namespace DRMX_CN
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members, and EditorBrowsable Advanced
    ''' can hide the type from IntelliSense lists. The Name given in DataContract is what appears on
    ''' the wire, so renaming the class is harmless but changing Name or Namespace changes the
    ''' element the service receives.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AddUserGroupRequestBody", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseServ"& _ 
        "ice")>  _
    Public Class AddUserGroupRequestBody
        
        ''' <summary>
        ''' With EmitDefaultValue false, a Nothing AdminEmail is dropped from the XML entirely
        ''' rather than sent as a nil element, so the service sees the member as absent.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public GroupName As String
        
        ''' <summary>
        ''' IP1 and IP2 have no EmitDefaultValue setting, so they are always serialized; a value of
        ''' 0.0 is sent as an explicit 0 instead of being omitted.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public IP1 As Double
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public IP2 As Double
        
        ''' <summary>
        ''' A False value is written out explicitly, not skipped as a default.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
        Public RequireLogin As Boolean
        
        ''' <summary>
        ''' Example: with GroupName left Nothing and every other field set, the body serializes as
        ''' AdminEmail, WebServiceAuthStr, IP1, IP2, RequireLogin, CustomerID, BindNum. Order 2 is
        ''' skipped, and the remaining elements keep their relative order.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public CustomerID As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=7)>  _
        Public BindNum As Integer
        
        ''' <summary>
        ''' After this constructor, string fields start as Nothing and will be omitted, while
        ''' numeric fields start at 0 and will still be sent unless the caller assigns them.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Each argument is copied into the field of the same name. Me. is required because the
        ''' parameters shadow the fields; without it, every assignment would write the parameter to
        ''' itself and leave the fields untouched.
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
    ''' Request for one license profile's rights. It carries the two credential strings plus a
    ''' single profile identifier.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ListRightsRequestBody", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseServ"& _ 
        "ice")>  _
    Public Class ListRightsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        ''' <summary>
        ''' Always sent, so an unset LicenseProfileID reaches the service as an explicit 0 rather
        ''' than a missing element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public LicenseProfileID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments follow the same sequence as the Order values, so positional calls line up with
        ''' the wire order.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal LicenseProfileID As Integer)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.LicenseProfileID = LicenseProfileID
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries only the two credential strings. If both are Nothing, the body element is sent with
    ''' no children.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ListUserGroupsRequestBody", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseServ"& _ 
        "ice")>  _
    Public Class ListUserGroupsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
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
    ''' Request keyed by a group identifier. Its member layout matches
    ''' ListLicenseProfilesAsStringRequestBody.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ListLicenseProfilesRequestBody", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseServ"& _ 
        "ice")>  _
    Public Class ListLicenseProfilesRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        ''' <summary>
        ''' GroupID is always written, including 0, because EmitDefaultValue is left at its default.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public GroupID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupID As Integer)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.GroupID = GroupID
        End Sub
    End Class
    
    ''' <summary>
    ''' Its members are identical to those of ListLicenseProfilesRequestBody, and only the contract
    ''' Name differs. The two types are therefore not interchangeable on the wire, even though an
    ''' instance of one could be copied field by field into the other.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ListLicenseProfilesAsStringRequestBody", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseServ"& _ 
        "ice")>  _
    Public Class ListLicenseProfilesAsStringRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public GroupID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupID As Integer)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.GroupID = GroupID
        End Sub
    End Class
    
    ''' <summary>
    ''' This type mirrors ListRightsRequestBody member for member under a different contract Name,
    ''' so each must be used with its own operation.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ListRightsAsStringRequestBody", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseServ"& _ 
        "ice")>  _
    Public Class ListRightsAsStringRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public LicenseProfileID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal LicenseProfileID As Integer)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.LicenseProfileID = LicenseProfileID
        End Sub
    End Class
    
    ''' <summary>
    ''' Unlike the request bodies above, this one carries no EditorBrowsable attribute, so it
    ''' appears in normal IntelliSense lists.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ListUsersRequestBody", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseServ"& _ 
        "ice")>  _
    Public Class ListUsersRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public GroupID As Integer
        
        ''' <summary>
        ''' PageNo and PageSize are always serialized, so leaving them unset sends 0 for both.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public PageNo As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public PageSize As Integer
        
        ''' <summary>
        ''' SortField and SortOrder are free strings and are omitted when Nothing. Any value given
        ''' is passed through unchanged.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public SortField As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public SortOrder As String
        
        ''' <summary>
        ''' TotalPages and TotalRows are part of the request here and appear again as fields of
        ''' ListUsersResponseBody. The caller must still provide values, and 0 is sent if none is
        ''' set.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=7)>  _
        Public TotalPages As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=8)>  _
        Public TotalRows As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' There are nine positional parameters, five of them Integer side by side. Swapping
        ''' arguments such as PageNo and PageSize compiles without warning and silently changes the
        ''' request.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupID As Integer, ByVal PageNo As Integer, ByVal PageSize As Integer, ByVal SortField As String, ByVal SortOrder As String, ByVal TotalPages As Integer, ByVal TotalRows As Integer)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.GroupID = GroupID
            Me.PageNo = PageNo
            Me.PageSize = PageSize
            Me.SortField = SortField
            Me.SortOrder = SortOrder
            Me.TotalPages = TotalPages
            Me.TotalRows = TotalRows
        End Sub
    End Class
    
    ''' <summary>
    ''' The KnownType entries let the serializer accept ArrayOfAnyType or UserDetails in the
    ''' Object-typed ListUsersResult. An incoming type not known to the serializer causes
    ''' deserialization to fail.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ListUsersResponseBody", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseServ"& _ 
        "ice"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ArrayOfAnyType)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UserDetails))>  _
    Public Class ListUsersResponseBody
        
        ''' <summary>
        ''' Declared As Object, so callers must check or cast the value. Option Strict Off in this
        ''' file allows late-bound access to its members without a cast.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public ListUsersResult As Object
        
        ''' <summary>
        ''' The paging counts have no EmitDefaultValue setting, so a response that reports zero rows
        ''' still carries explicit 0 values.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public TotalPages As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public TotalRows As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Used to build a response body in one step. The arguments map directly onto the three
        ''' fields in Order sequence.
        ''' </summary>
        Public Sub New(ByVal ListUsersResult As Object, ByVal TotalPages As Integer, ByVal TotalRows As Integer)
            MyBase.New
            Me.ListUsersResult = ListUsersResult
            Me.TotalPages = TotalPages
            Me.TotalRows = TotalRows
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the widest request in the file, with eleven members: date-range strings, a group
    ''' identifier, paging and sorting values, and the two counts.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ListReportsRequestBody", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseServ"& _ 
        "ice")>  _
    Public Class ListReportsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        ''' <summary>
        ''' Dates travel as plain strings, so their format is whatever the caller supplies. A
        ''' Nothing date is omitted from the message instead of being sent as an empty element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public BeginDate As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public EndDate As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public GroupID As Integer
        
        ''' <summary>
        ''' PageNo, PageSize and GroupID are Integer fields written even when 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
        Public PageNo As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public PageSize As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public SortField As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=8)>  _
        Public SortOrder As String
        
        ''' <summary>
        ''' As in ListUsersRequestBody, these counts are sent with the request and appear again in
        ''' ListReportsResponseBody.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=9)>  _
        Public TotalPages As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=10)>  _
        Public TotalRows As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Six Integer parameters and four String parameters are interleaved, so a misplaced
        ''' positional argument of the same type compiles silently. Named arguments avoid this.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal GroupID As Integer, ByVal PageNo As Integer, ByVal PageSize As Integer, ByVal SortField As String, ByVal SortOrder As String, ByVal TotalPages As Integer, ByVal TotalRows As Integer)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.BeginDate = BeginDate
            Me.EndDate = EndDate
            Me.GroupID = GroupID
            Me.PageNo = PageNo
            Me.PageSize = PageSize
            Me.SortField = SortField
            Me.SortOrder = SortOrder
            Me.TotalPages = TotalPages
            Me.TotalRows = TotalRows
        End Sub
    End Class
    
    ''' <summary>
    ''' Only ArrayOfAnyType is declared as a known type here, unlike ListUsersResponseBody, which
    ''' also lists UserDetails.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ListReportsResponseBody", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseServ"& _ 
        "ice"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ArrayOfAnyType))>  _
    Public Class ListReportsResponseBody
        
        ''' <summary>
        ''' The result is typed As Object, so its concrete type must be checked before use. A
        ''' Nothing result is omitted when this body is serialized.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public ListReportsResult As Object
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public TotalPages As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public TotalRows As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills all three fields positionally in Order sequence, for building a complete response
        ''' body in one call.
        ''' </summary>
        Public Sub New(ByVal ListReportsResult As Object, ByVal TotalPages As Integer, ByVal TotalRows As Integer)
            MyBase.New
            Me.ListReportsResult = ListReportsResult
            Me.TotalPages = TotalPages
            Me.TotalRows = TotalRows
        End Sub
    End Class
End Namespace
