' Defines six message-body classes that carry arguments for a license web service's admin
' operations over WCF's data-contract serializer: deleting a user group, updating a license
' profile, adding money to a user by email or by user name, and updating a rights record with or
' without a virtual-machine flag. Each class is a plain bag of public fields plus a constructor
' that copies its arguments into them, with no logic of its own. The serializer turns each
' instance into XML elements named after the fields, in ascending Order, under the shared contract
' namespace. Callers either use the full constructor or the empty one and set fields afterwards.
Namespace DRMX_EN
    
    ''' <summary>
    ''' Carries the arguments for deleting a user group. All six classes use the same contract
    ''' namespace string, and the receiving side matches elements by that namespace plus the field
    ''' name, so changing either breaks the exchange.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class DeleteUserGroupRequestBody
        
        ''' <summary>
        ''' EmitDefaultValue:=false means a Nothing value produces no element at all rather than an
        ''' empty or nil one, so leaving AdminEmail unset sends a message without it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        ''' <summary>
        ''' Written second because of Order:=1 and, like AdminEmail, dropped from the message when
        ''' Nothing; the string is passed along exactly as the caller supplies it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        ''' <summary>
        ''' Lacks EmitDefaultValue:=false, so GroupID is always written, even when it is 0. An
        ''' instance built with the empty constructor therefore sends 0 instead of leaving the group
        ''' out.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public GroupID As Integer
        
        ''' <summary>
        ''' Leaves AdminEmail and WebServiceAuthStr as Nothing and GroupID as 0; the fields are
        ''' public, so a caller can fill them one by one afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments come in the same sequence as the Order values 0 to 2. The Me. prefix on each
        ''' assignment is required because the parameters share the field names and would otherwise
        ''' shadow them.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupID As Integer)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.GroupID = GroupID
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries the arguments for updating a license profile. All six members are strings with
    ''' EmitDefaultValue:=false, so any subset left as Nothing is omitted from the message instead
    ''' of being sent empty.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class UpdateLicenseProfileRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        ''' <summary>
        ''' ProfileID is a String here, while DeleteUserGroupRequestBody.GroupID is an Integer, so
        ''' no numeric conversion or range check happens on this side; whatever text is given is
        ''' sent.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public ProfileID As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public ProfileName As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public YourProductID As String
        
        ''' <summary>
        ''' SecurityVersion travels as free text like the other members; this class puts no
        ''' restriction on its value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public SecurityVersion As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow Order 0 to 5 one to one. Every parameter is a String, so swapping two
        ''' adjacent arguments still compiles and sends values under the wrong element names.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal ProfileID As String, ByVal ProfileName As String, ByVal YourProductID As String, ByVal SecurityVersion As String)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.ProfileID = ProfileID
            Me.ProfileName = ProfileName
            Me.YourProductID = YourProductID
            Me.SecurityVersion = SecurityVersion
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries the arguments for adding money to a user found by email address. It differs from
    ''' UserAddMoneyByUserNameRequestBody only in the member at Order 3.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class UserAddMoneyRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        ''' <summary>
        ''' Money is a String, so an amount such as "10.50" is sent exactly as written. No parsing
        ''' or culture formatting happens here, so the caller chooses the decimal separator.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Money As String
        
        ''' <summary>
        ''' UserEmail names the account that receives the money, whereas AdminEmail at Order 0 names
        ''' the caller.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public UserEmail As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Argument order matches Order 0 to 3: admin email, auth string, amount, target email.
        ''' Both email parameters are strings, so reversing them compiles but credits the wrong
        ''' account.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal Money As String, ByVal UserEmail As String)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.Money = Money
            Me.UserEmail = UserEmail
        End Sub
    End Class
    
    ''' <summary>
    ''' Same shape as UserAddMoneyRequestBody except that Order 3 holds UserName instead of
    ''' UserEmail. Because the element name differs, the receiving side can tell the two lookups
    ''' apart even though the values are both plain strings.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class UserAddMoneyByUserNameRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Money As String
        
        ''' <summary>
        ''' UserName is written as its own element name and left out when Nothing, exactly like
        ''' UserEmail in the sibling class.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public UserName As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order mirrors UserAddMoneyRequestBody, so a call can switch between the two
        ''' classes by changing only the last argument's meaning.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal Money As String, ByVal UserName As String)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.Money = Money
            Me.UserName = UserName
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries a full rights record for an update: 25 members at Order 0 through 24. Twenty-three
    ''' of them are Strings that are omitted when Nothing, and the two Integers, PreviewTime and
    ''' PreviewPage, are always sent.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class UpdateRightRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        ''' <summary>
        ''' RightsID picks the record to update; the remaining members carry its new values.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public RightsID As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Description As String
        
        ''' <summary>
        ''' PlayCount, like the other count and flag members below, is text rather than a number or
        ''' Boolean, so the caller decides the literal form of each value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public PlayCount As String
        
        ''' <summary>
        ''' BeginDate and ExpirationDate are strings, so no date type or format is enforced here and
        ''' the text is forwarded as given.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public BeginDate As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public ExpirationDate As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public ExpirationAfterFirstUse As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=8)>  _
        Public RightsPrice As String
        
        ''' <summary>
        ''' AllowPrint, AllowClipBoard and AllowDoc are separate string flags, each omitted from the
        ''' message when left as Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=9)>  _
        Public AllowPrint As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=10)>  _
        Public AllowClipBoard As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=11)>  _
        Public AllowDoc As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=12)>  _
        Public EnableWatermark As String
        
        ''' <summary>
        ''' WatermarkText is only text; this class does not check it against EnableWatermark.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=13)>  _
        Public WatermarkText As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=14)>  _
        Public WatermarkArea As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=15)>  _
        Public RandomChangeArea As String
        
        ''' <summary>
        ''' The element name is taken from the field name as spelled, so renaming RandomFrquency
        ''' changes the XML element and the receiving side no longer finds it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=16)>  _
        Public RandomFrquency As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=17)>  _
        Public EnableBlacklist As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=18)>  _
        Public EnableWhitelist As String
        
        ''' <summary>
        ''' ExpireTimeUnit is a String with no list of allowed values on this side.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=19)>  _
        Public ExpireTimeUnit As String
        
        ''' <summary>
        ''' No EmitDefaultValue:=false, so PreviewTime is written even when 0; an instance made with
        ''' the empty constructor sends 0 here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=20)>  _
        Public PreviewTime As Integer
        
        ''' <summary>
        ''' PreviewTimeUnit pairs with the Integer PreviewTime at Order 20 but is omitted when
        ''' Nothing, so a preview time can arrive without its unit.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=21)>  _
        Public PreviewTimeUnit As String
        
        ''' <summary>
        ''' Like PreviewTime, PreviewPage is always serialized, and its default is 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=22)>  _
        Public PreviewPage As Integer
        
        ''' <summary>
        ''' Lower-case and underscored names such as require_admin_permission and bind_1st_screen
        ''' become the element names exactly as written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=23)>  _
        Public require_admin_permission As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=24)>  _
        Public bind_1st_screen As String
        
        ''' <summary>
        ''' Leaves every String member as Nothing and both Integers as 0. Serialized as is, that
        ''' gives just the PreviewTime and PreviewPage elements.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The 25 parameters follow Order 0 through 24. Only PreviewTime (21st) and PreviewPage
        ''' (23rd) are Integers, so mixing up any other neighbouring pair still compiles and puts
        ''' values under the wrong elements.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal RightsID As String, ByVal Description As String, ByVal PlayCount As String, ByVal BeginDate As String, ByVal ExpirationDate As String, ByVal ExpirationAfterFirstUse As String, ByVal RightsPrice As String, ByVal AllowPrint As String, ByVal AllowClipBoard As String, ByVal AllowDoc As String, ByVal EnableWatermark As String, ByVal WatermarkText As String, ByVal WatermarkArea As String, ByVal RandomChangeArea As String, ByVal RandomFrquency As String, ByVal EnableBlacklist As String, ByVal EnableWhitelist As String, ByVal ExpireTimeUnit As String, ByVal PreviewTime As Integer, ByVal PreviewTimeUnit As String, ByVal PreviewPage As Integer, ByVal require_admin_permission As String, ByVal bind_1st_screen As String)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.RightsID = RightsID
            Me.Description = Description
            Me.PlayCount = PlayCount
            Me.BeginDate = BeginDate
            Me.ExpirationDate = ExpirationDate
            Me.ExpirationAfterFirstUse = ExpirationAfterFirstUse
            Me.RightsPrice = RightsPrice
            Me.AllowPrint = AllowPrint
            Me.AllowClipBoard = AllowClipBoard
            Me.AllowDoc = AllowDoc
            Me.EnableWatermark = EnableWatermark
            Me.WatermarkText = WatermarkText
            Me.WatermarkArea = WatermarkArea
            Me.RandomChangeArea = RandomChangeArea
            Me.RandomFrquency = RandomFrquency
            Me.EnableBlacklist = EnableBlacklist
            Me.EnableWhitelist = EnableWhitelist
            Me.ExpireTimeUnit = ExpireTimeUnit
            Me.PreviewTime = PreviewTime
            Me.PreviewTimeUnit = PreviewTimeUnit
            Me.PreviewPage = PreviewPage
            Me.require_admin_permission = require_admin_permission
            Me.bind_1st_screen = bind_1st_screen
        End Sub
    End Class
    
    ''' <summary>
    ''' Same members as UpdateRightRequestBody plus DisableVirtualMachine at Order 23, which shifts
    ''' require_admin_permission to 24 and bind_1st_screen to 25, for 26 members in total.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class UpdateRightWithDisableVirtualMachineRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        ''' <summary>
        ''' RightsID selects the record, as it does in UpdateRightRequestBody.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public RightsID As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Description As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public PlayCount As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public BeginDate As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public ExpirationDate As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public ExpirationAfterFirstUse As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=8)>  _
        Public RightsPrice As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=9)>  _
        Public AllowPrint As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=10)>  _
        Public AllowClipBoard As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=11)>  _
        Public AllowDoc As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=12)>  _
        Public EnableWatermark As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=13)>  _
        Public WatermarkText As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=14)>  _
        Public WatermarkArea As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=15)>  _
        Public RandomChangeArea As String
        
        ''' <summary>
        ''' Spelled RandomFrquency to match the element name used in UpdateRightRequestBody.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=16)>  _
        Public RandomFrquency As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=17)>  _
        Public EnableBlacklist As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=18)>  _
        Public EnableWhitelist As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=19)>  _
        Public ExpireTimeUnit As String
        
        ''' <summary>
        ''' Always serialized, including a value of 0, the same as in UpdateRightRequestBody.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=20)>  _
        Public PreviewTime As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=21)>  _
        Public PreviewTimeUnit As String
        
        ''' <summary>
        ''' PreviewPage is always serialized, the same as in UpdateRightRequestBody.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=22)>  _
        Public PreviewPage As Integer
        
        ''' <summary>
        ''' DisableVirtualMachine is a String flag placed right after PreviewPage in element order
        ''' and omitted when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=23)>  _
        Public DisableVirtualMachine As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=24)>  _
        Public require_admin_permission As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=25)>  _
        Public bind_1st_screen As String
        
        ''' <summary>
        ''' Gives the same defaults as UpdateRightRequestBody's empty constructor:
        ''' DisableVirtualMachine is also Nothing and is left out of the message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The argument list matches UpdateRightRequestBody's, with DisableVirtualMachine inserted
        ''' as the 24th argument, before require_admin_permission and bind_1st_screen. A 25-argument
        ''' call written for the other class fails overload resolution here instead of silently
        ''' shifting values.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal RightsID As String, ByVal Description As String, ByVal PlayCount As String, ByVal BeginDate As String, ByVal ExpirationDate As String, ByVal ExpirationAfterFirstUse As String, ByVal RightsPrice As String, ByVal AllowPrint As String, ByVal AllowClipBoard As String, ByVal AllowDoc As String, ByVal EnableWatermark As String, ByVal WatermarkText As String, ByVal WatermarkArea As String, ByVal RandomChangeArea As String, ByVal RandomFrquency As String, ByVal EnableBlacklist As String, ByVal EnableWhitelist As String, ByVal ExpireTimeUnit As String, ByVal PreviewTime As Integer, ByVal PreviewTimeUnit As String, ByVal PreviewPage As Integer, ByVal DisableVirtualMachine As String, ByVal require_admin_permission As String, ByVal bind_1st_screen As String)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.RightsID = RightsID
            Me.Description = Description
            Me.PlayCount = PlayCount
            Me.BeginDate = BeginDate
            Me.ExpirationDate = ExpirationDate
            Me.ExpirationAfterFirstUse = ExpirationAfterFirstUse
            Me.RightsPrice = RightsPrice
            Me.AllowPrint = AllowPrint
            Me.AllowClipBoard = AllowClipBoard
            Me.AllowDoc = AllowDoc
            Me.EnableWatermark = EnableWatermark
            Me.WatermarkText = WatermarkText
            Me.WatermarkArea = WatermarkArea
            Me.RandomChangeArea = RandomChangeArea
            Me.RandomFrquency = RandomFrquency
            Me.EnableBlacklist = EnableBlacklist
            Me.EnableWhitelist = EnableWhitelist
            Me.ExpireTimeUnit = ExpireTimeUnit
            Me.PreviewTime = PreviewTime
            Me.PreviewTimeUnit = PreviewTimeUnit
            Me.PreviewPage = PreviewPage
            ' DisableVirtualMachine is assigned in its Order position between PreviewPage and
            ' require_admin_permission. The serializer uses the Order values rather than this
            ' assignment order.
            Me.DisableVirtualMachine = DisableVirtualMachine
            Me.require_admin_permission = require_admin_permission
            Me.bind_1st_screen = bind_1st_screen
        End Sub
    End Class
    
End Namespace
