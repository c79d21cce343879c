' Defines the request bodies that a client sends to a licensing web service. They cover creating
' and updating rights, creating license profiles, adding a right to a profile, and adding profiles
' to or removing them from a group. Each class is a data contract with public fields. The caller
' fills the fields, either one at a time after the parameterless constructor or all at once
' through the full constructor, and the WCF DataContractSerializer turns the object into message
' elements in the order given by each member's Order value. Every request begins with the same
' AdminEmail and WebServiceAuthStr pair, and the other members depend on the operation.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace DRMX_EN
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Partial Public Class UpdateRightWithPrintCountRequestBody
        
        ''' <summary>
        ''' AdminEmail and WebServiceAuthStr hold Order 0 and 1 in all six classes, so every request
        ''' opens with this pair. Because EmitDefaultValue is false, a field left as Nothing
        ''' produces no element at all rather than an empty one.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        ''' <summary>
        ''' RightsID is a String here, while AddRightToLicenseProfileRequestBody carries RightID as
        ''' an Integer. Callers must pass the identifier as text for this call. Its Order 2 also
        ''' moves every later member one place past the matching member of AddRightRequestBody.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public RightsID As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Description As String
        
        ''' <summary>
        ''' Counts, dates, prices and on/off switches are all typed as String. This class neither
        ''' checks nor converts them, so their format is whatever the receiving service accepts, and
        ''' a Nothing value is dropped from the message.
        ''' </summary>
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
        ''' DataMember sets no Name, so the field name itself becomes the element name. Renaming
        ''' RandomFrquency or any other field changes what the service receives.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=16)>  _
        Public RandomFrquency As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=17)>  _
        Public EnableBlacklist As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=18)>  _
        Public EnableWhitelist As String
        
        ''' <summary>
        ''' PrintCount and DisableVirtualPrinter (Order 19 and 20) are the members that
        ''' AddRightRequestBody lacks. Because they come before ExpireTimeUnit, the following
        ''' members use Order 21 to 26 here and 18 to 23 there. For example, PreviewTime is 22 here
        ''' and 19 in that class.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=19)>  _
        Public PrintCount As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=20)>  _
        Public DisableVirtualPrinter As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=21)>  _
        Public ExpireTimeUnit As String
        
        ''' <summary>
        ''' PreviewTime has no EmitDefaultValue:=false, so it is always written, and an unset value
        ''' goes out as 0 rather than being left out as the string members are.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=22)>  _
        Public PreviewTime As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=23)>  _
        Public PreviewTimeUnit As String
        
        ''' <summary>
        ''' PreviewPage, like PreviewTime, is always sent, so it cannot be omitted. A caller that
        ''' does not set it sends 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=24)>  _
        Public PreviewPage As Integer
        
        ''' <summary>
        ''' These lowercase, underscored names are sent exactly as written, because the field name
        ''' is the element name.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=25)>  _
        Public require_admin_permission As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=26)>  _
        Public bind_1st_screen As String
        
        ''' <summary>
        ''' Leaves every string as Nothing and both integers as 0. A request built this way and sent
        ''' unchanged carries only PreviewTime and PreviewPage.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments follow the same sequence as the Order values 0 to 26, all passed by position.
        ''' Under Option Strict Off, a String given where PreviewTime or PreviewPage expects an
        ''' Integer is converted at run time, so a numeric text such as "5" becomes 5 and
        ''' non-numeric text throws InvalidCastException. A misplaced string among the string
        ''' parameters is not detected at all.
        ''' </summary>
        Public Sub New( _
                    ByVal AdminEmail As String,  _
                    ByVal WebServiceAuthStr As String,  _
                    ByVal RightsID As String,  _
                    ByVal Description As String,  _
                    ByVal PlayCount As String,  _
                    ByVal BeginDate As String,  _
                    ByVal ExpirationDate As String,  _
                    ByVal ExpirationAfterFirstUse As String,  _
                    ByVal RightsPrice As String,  _
                    ByVal AllowPrint As String,  _
                    ByVal AllowClipBoard As String,  _
                    ByVal AllowDoc As String,  _
                    ByVal EnableWatermark As String,  _
                    ByVal WatermarkText As String,  _
                    ByVal WatermarkArea As String,  _
                    ByVal RandomChangeArea As String,  _
                    ByVal RandomFrquency As String,  _
                    ByVal EnableBlacklist As String,  _
                    ByVal EnableWhitelist As String,  _
                    ByVal PrintCount As String,  _
                    ByVal DisableVirtualPrinter As String,  _
                    ByVal ExpireTimeUnit As String,  _
                    ByVal PreviewTime As Integer,  _
                    ByVal PreviewTimeUnit As String,  _
                    ByVal PreviewPage As Integer,  _
                    ByVal require_admin_permission As String,  _
                    ByVal bind_1st_screen As String)
            MyBase.New
            ' Me. is required on each assignment because each parameter has the same name as its
            ' field and would otherwise hide it.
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
            Me.PrintCount = PrintCount
            Me.DisableVirtualPrinter = DisableVirtualPrinter
            Me.ExpireTimeUnit = ExpireTimeUnit
            Me.PreviewTime = PreviewTime
            Me.PreviewTimeUnit = PreviewTimeUnit
            Me.PreviewPage = PreviewPage
            Me.require_admin_permission = require_admin_permission
            Me.bind_1st_screen = bind_1st_screen
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Partial Public Class AddLicenseProfileRequestBody
        
        ''' <summary>
        ''' Creates a license profile using strings only, so every member, including the two
        ''' credentials, is omitted from the message when left as Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public ProfileName As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public YourProductID As String
        
        ''' <summary>
        ''' ForceInternet is a String, not a Boolean. The class neither checks nor converts it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public ForceInternet As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The five arguments map one to one onto Order 0 to 4. Because all five are strings,
        ''' swapping two of them compiles and runs without any warning.
        ''' </summary>
        Public Sub New( _
                    ByVal AdminEmail As String,  _
                    ByVal WebServiceAuthStr As String,  _
                    ByVal ProfileName As String,  _
                    ByVal YourProductID As String,  _
                    ByVal ForceInternet As String)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.ProfileName = ProfileName
            Me.YourProductID = YourProductID
            Me.ForceInternet = ForceInternet
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Partial Public Class AddLicenseProfileToGroupRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        ''' <summary>
        ''' LicenseProfileID and GroupID are Integers with default emission, so both are always
        ''' sent, and 0 is sent as a real value when the caller forgets to set one.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public LicenseProfileID As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public GroupID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' LicenseProfileID comes before GroupID, and both are Integers. Passing them in the wrong
        ''' order compiles and sends the profile number as the group number.
        ''' </summary>
        Public Sub New( _
                    ByVal AdminEmail As String,  _
                    ByVal WebServiceAuthStr As String,  _
                    ByVal LicenseProfileID As Integer,  _
                    ByVal GroupID As Integer)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.LicenseProfileID = LicenseProfileID
            Me.GroupID = GroupID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Partial Public Class RemoveLicenseProfilesFromGroupRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        ''' <summary>
        ''' GroupID is the only key in this request. No profile identifier is sent, so the call
        ''' addresses the group as a whole, and GroupID is always emitted even when it is 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public GroupID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the three arguments into their fields in contract order.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupID As Integer)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.GroupID = GroupID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Partial Public Class AddRightRequestBody
        
        ''' <summary>
        ''' Creates a right. It has the update request's members without RightsID, PrintCount and
        ''' DisableVirtualPrinter, so the service receives no identifier for the right being
        ''' created.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Description As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public PlayCount As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public BeginDate As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public ExpirationDate As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public ExpirationAfterFirstUse As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public RightsPrice As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=8)>  _
        Public AllowPrint As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=9)>  _
        Public AllowClipBoard As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=10)>  _
        Public AllowDoc As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=11)>  _
        Public EnableWatermark As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=12)>  _
        Public WatermarkText As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=13)>  _
        Public WatermarkArea As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=14)>  _
        Public RandomChangeArea As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=15)>  _
        Public RandomFrquency As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=16)>  _
        Public EnableBlacklist As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=17)>  _
        Public EnableWhitelist As String
        
        ''' <summary>
        ''' ExpireTimeUnit has Order 18 here but 21 in UpdateRightWithPrintCountRequestBody. Shared
        ''' members do not share Order values between the two right requests.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=18)>  _
        Public ExpireTimeUnit As String
        
        ''' <summary>
        ''' PreviewTime and PreviewPage are again the only members always emitted, so 0 is sent when
        ''' they are not set.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=19)>  _
        Public PreviewTime As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=20)>  _
        Public PreviewTimeUnit As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=21)>  _
        Public PreviewPage As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=22)>  _
        Public require_admin_permission As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=23)>  _
        Public bind_1st_screen As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes 24 positional arguments in the order of the members. This is three fewer than the
        ''' update constructor, so code written for one does not match the other's parameter list.
        ''' </summary>
        Public Sub New( _
                    ByVal AdminEmail As String,  _
                    ByVal WebServiceAuthStr As String,  _
                    ByVal Description As String,  _
                    ByVal PlayCount As String,  _
                    ByVal BeginDate As String,  _
                    ByVal ExpirationDate As String,  _
                    ByVal ExpirationAfterFirstUse As String,  _
                    ByVal RightsPrice As String,  _
                    ByVal AllowPrint As String,  _
                    ByVal AllowClipBoard As String,  _
                    ByVal AllowDoc As String,  _
                    ByVal EnableWatermark As String,  _
                    ByVal WatermarkText As String,  _
                    ByVal WatermarkArea As String,  _
                    ByVal RandomChangeArea As String,  _
                    ByVal RandomFrquency As String,  _
                    ByVal EnableBlacklist As String,  _
                    ByVal EnableWhitelist As String,  _
                    ByVal ExpireTimeUnit As String,  _
                    ByVal PreviewTime As Integer,  _
                    ByVal PreviewTimeUnit As String,  _
                    ByVal PreviewPage As Integer,  _
                    ByVal require_admin_permission As String,  _
                    ByVal bind_1st_screen As String)
            MyBase.New
            ' Each assignment needs Me. because the parameter shadows the field of the same name.
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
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
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Partial Public Class AddRightToLicenseProfileRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        ''' <summary>
        ''' RightID and LicenseProfileID are always emitted as Integers. RightID is numeric here,
        ''' unlike the string RightsID used when updating a right.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public RightID As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public LicenseProfileID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' RightID comes before LicenseProfileID, and both are Integers, so reversing them compiles
        ''' and attaches the wrong right or the wrong profile.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal RightID As Integer, ByVal LicenseProfileID As Integer)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.RightID = RightID
            Me.LicenseProfileID = LicenseProfileID
        End Sub
    End Class
End Namespace
