' Defines the message bodies exchanged with a license web service for three list operations:
' listing rights for a license profile, a paged list of users, and a paged list of reports over a
' date range. Each request body starts with the same two credential strings, followed by the
' parameters for its operation. The two response bodies each return an untyped result together
' with page and row totals. Every type is a plain set of fields: the parameterless constructor is
' used by the serializer, and the full constructor only copies its arguments into fields without
' checking them. The serializer writes members by their Order values, so the order of elements in
' the message follows those numbers.
Namespace DRMX_EN

    ''' <summary>
    ''' The data-contract namespace must match the one the service uses. If it changes, the
    ''' serializer writes and expects differently qualified elements, and the service would no
    ''' longer bind these fields.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class ListRightsAsStringRequestBody

        ''' <summary>
        ''' Because EmitDefaultValue is false, an email left as Nothing is dropped from the message
        ''' entirely rather than sent as an empty element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String

        ''' <summary>
        ''' Integer members have no EmitDefaultValue setting, so they are always written. An ID that
        ''' was never set goes out as 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public LicenseProfileID As Integer

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' The arguments are copied straight into the fields. Nothing here checks that the strings
        ''' are non-empty or that the ID is positive.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal LicenseProfileID As Integer)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.LicenseProfileID = LicenseProfileID
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class ListUsersRequestBody

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String

        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public GroupID As Integer

        ''' <summary>
        ''' PageNo and PageSize are sent exactly as given. For example, PageNo 2 with PageSize 20
        ''' reaches the service unchanged, and the service decides which rows that means.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public PageNo As Integer

        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public PageSize As Integer

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public SortField As String

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public SortOrder As String

        ''' <summary>
        ''' The request also carries TotalPages and TotalRows. As integers they are always
        ''' serialized, and they are sent as 0 unless the caller sets them.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=7)>  _
        Public TotalPages As Integer

        <System.Runtime.Serialization.DataMemberAttribute(Order:=8)>  _
        Public TotalRows As Integer

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' The parameters follow the same sequence as the Order values, so a positional call lines
        ''' up with the order of elements in the message.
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
    ''' The KnownType entries let ListUsersResult, which is declared as Object, be read back as
    ''' ArrayOfAnyType or UserDetails. A payload of any other type the serializer does not know
    ''' fails to deserialize.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ArrayOfAnyType)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserDetails))>  _
    Public Class ListUsersResponseBody

        ''' <summary>
        ''' Because this field is typed as Object, callers must test and cast its runtime type after
        ''' the call. It stays Nothing when the response leaves the element out.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public ListUsersResult As Object

        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public TotalPages As Integer

        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public TotalRows As Integer

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal ListUsersResult As Object, ByVal TotalPages As Integer, ByVal TotalRows As Integer)
            MyBase.New
            Me.ListUsersResult = ListUsersResult
            Me.TotalPages = TotalPages
            Me.TotalRows = TotalRows
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class ListReportsRequestBody

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String

        ''' <summary>
        ''' Dates are sent as strings, so no format conversion happens here. Whatever text the
        ''' caller supplies is sent unchanged, and a Nothing value is left out.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public BeginDate As String

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public EndDate As String

        ''' <summary>
        ''' GroupID, PageNo and PageSize come after the two date strings here, so their Order values
        ''' are two higher than in the users request.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public GroupID As Integer

        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
        Public PageNo As Integer

        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public PageSize As Integer

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public SortField As String

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=8)>  _
        Public SortOrder As String

        <System.Runtime.Serialization.DataMemberAttribute(Order:=9)>  _
        Public TotalPages As Integer

        <System.Runtime.Serialization.DataMemberAttribute(Order:=10)>  _
        Public TotalRows As Integer

        Public Sub New()
            MyBase.New
        End Sub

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
    ''' Only ArrayOfAnyType is registered for this response, unlike the users response. The result
    ''' can therefore be read as that type but not as UserDetails.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ArrayOfAnyType))>  _
    Public Class ListReportsResponseBody

        ''' <summary>
        ''' As with the users result, this is typed as Object and must be cast by the caller. It is
        ''' Nothing when the element is absent from the response.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public ListReportsResult As Object

        ''' <summary>
        ''' The page and row totals are always written and read as integers, so a response without
        ''' them deserializes to 0 rather than Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public TotalPages As Integer

        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public TotalRows As Integer

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal ListReportsResult As Object, ByVal TotalPages As Integer, ByVal TotalRows As Integer)
            MyBase.New
            Me.ListReportsResult = ListReportsResult
            Me.TotalPages = TotalPages
            Me.TotalRows = TotalRows
        End Sub
    End Class

End Namespace
