' Defines five serializable data contracts that carry request parameters for a remote license
' service. Each is a flat set of public fields with a parameterless constructor and a constructor
' that assigns every field. The DataContractSerializer writes the fields as XML elements in
' ascending Order under the namespace given on each class, so element names come from the field
' names and element sequence comes from the Order values. Every class starts with the same two
' string members, AdminEmail at Order 0 and WebServiceAuthStr at Order 1, followed by the values
' specific to that operation. Strings marked EmitDefaultValue false are left out of the XML when
' Nothing, while the Integer members are always written.
Option Strict On
Option Explicit On


Namespace DRMX_CN
    
    ''' <summary>
    ''' The DataContract namespace becomes the XML namespace of the serialized elements, so it has
    ''' to stay identical across all five classes and match what the receiving end expects.
    ''' DebuggerStepThrough makes the debugger step over these members, and EditorBrowsable Advanced
    ''' can hide the type from IntelliSense.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class RemoveLicenseProfilesFromGroupRequestBody
        
        ''' <summary>
        ''' With EmitDefaultValue false, a Nothing AdminEmail produces no element at all rather than
        ''' an empty element; the same holds for WebServiceAuthStr below and for the matching pair
        ''' in every other class.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        ''' <summary>
        ''' GroupID has no EmitDefaultValue setting, so it is always serialized; a body built with
        ''' the parameterless constructor sends GroupID as 0 instead of omitting it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public GroupID As Integer
        
        ''' <summary>
        ''' Leaves both strings Nothing and GroupID at 0, so callers using this constructor must set
        ''' the public fields before the body is serialized, otherwise only the GroupID element is
        ''' sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Each parameter shadows the field of the same name, which is why every assignment goes
        ''' through Me; without it the parameter would be assigned to itself and the field would
        ''' stay at its default.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupID As Integer)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.GroupID = GroupID
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries the full settings of a new right: the credentials at Order 0 and 1, then 38 settings
    ''' at Order 2 through 39, of which 22 are Strings and 16 are Integers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class AddRightRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Description As String
        
        ''' <summary>
        ''' PlayCount, the dates, the price and the Allow and Enable members are typed as String, so
        ''' no format or range is checked on this side; whatever text the caller supplies is sent as
        ''' is, and a Nothing value drops the element entirely.
        ''' </summary>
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
        
        ''' <summary>
        ''' The XML element name is taken from the field name, so renaming RandomFrquency or any
        ''' other member changes the element on the wire and the receiving end no longer matches it;
        ''' keep every spelling as it stands.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=15)>  _
        Public RandomFrquency As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=16)>  _
        Public EnableBlacklist As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=17)>  _
        Public EnableWhitelist As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=18)>  _
        Public ExpireTimeUnit As String
        
        ''' <summary>
        ''' PreviewTime is one of the Integer members without EmitDefaultValue false, so it is
        ''' always written, as 0 when unset; unlike the String members there is no way to leave it
        ''' out of the message.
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
        
        ''' <summary>
        ''' The enable_wm_3rd group holds nine Integers and one String, and the enable_wm_2nd group
        ''' further down holds five Integers and one String; a caller that fills in neither group
        ''' still sends all fourteen Integer elements with the value 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=24)>  _
        Public enable_wm_3rd As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=25)>  _
        Public wm_3rd_random_change_angle As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=26)>  _
        Public wm_3rd_textalpha As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=27)>  _
        Public wm_3rd_rows As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=28)>  _
        Public wm_3rd_columns As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=29)>  _
        Public wm_3rd_fixed_angle As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=30)>  _
        Public wm_3rd_textsize As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=31)>  _
        Public wm_3rd_textcolor As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=32)>  _
        Public wm_3rd_angle_change_interval As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=33)>  _
        Public wm_3rd_text As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=34)>  _
        Public enable_wm_2nd As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=35)>  _
        Public wm_2nd_text As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=36)>  _
        Public wm_2nd_speed As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=37)>  _
        Public wm_2nd_textsize As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=38)>  _
        Public wm_2nd_textcolor As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=39)>  _
        Public wm_2nd_textalpha As Integer
        
        ''' <summary>
        ''' Worked example: after New() with no further assignments, all 24 String members are
        ''' Nothing and are omitted, so the serialized body holds only the 16 Integer elements, each
        ''' with the value 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter list follows the Order sequence exactly, so arguments are positional in
        ''' wire order. Because most neighbours are Strings, swapping two of them, such as BeginDate
        ''' and ExpirationDate, still compiles and silently sends each value under the other's
        ''' element. When adding a member, add the field with the next Order, the parameter in this
        ''' signature and the assignment below together.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal Description As String, ByVal PlayCount As String, ByVal BeginDate As String, ByVal ExpirationDate As String, ByVal ExpirationAfterFirstUse As String, ByVal RightsPrice As String, ByVal AllowPrint As String, ByVal AllowClipBoard As String, ByVal AllowDoc As String, ByVal EnableWatermark As String, ByVal WatermarkText As String, ByVal WatermarkArea As String, ByVal RandomChangeArea As String, ByVal RandomFrquency As String, ByVal EnableBlacklist As String, ByVal EnableWhitelist As String, ByVal ExpireTimeUnit As String, ByVal PreviewTime As Integer, ByVal PreviewTimeUnit As String, ByVal PreviewPage As Integer, ByVal require_admin_permission As String, ByVal bind_1st_screen As String, ByVal enable_wm_3rd As Integer, ByVal wm_3rd_random_change_angle As Integer, ByVal wm_3rd_textalpha As Integer, ByVal wm_3rd_rows As Integer, ByVal wm_3rd_columns As Integer, ByVal wm_3rd_fixed_angle As Integer, ByVal wm_3rd_textsize As Integer, ByVal wm_3rd_textcolor As Integer, ByVal wm_3rd_angle_change_interval As Integer, ByVal wm_3rd_text As String, ByVal enable_wm_2nd As Integer, ByVal wm_2nd_text As String, ByVal wm_2nd_speed As Integer, ByVal wm_2nd_textsize As Integer, ByVal wm_2nd_textcolor As Integer, ByVal wm_2nd_textalpha As Integer)
            MyBase.New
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
            Me.enable_wm_3rd = enable_wm_3rd
            Me.wm_3rd_random_change_angle = wm_3rd_random_change_angle
            Me.wm_3rd_textalpha = wm_3rd_textalpha
            Me.wm_3rd_rows = wm_3rd_rows
            Me.wm_3rd_columns = wm_3rd_columns
            Me.wm_3rd_fixed_angle = wm_3rd_fixed_angle
            Me.wm_3rd_textsize = wm_3rd_textsize
            Me.wm_3rd_textcolor = wm_3rd_textcolor
            Me.wm_3rd_angle_change_interval = wm_3rd_angle_change_interval
            Me.wm_3rd_text = wm_3rd_text
            Me.enable_wm_2nd = enable_wm_2nd
            Me.wm_2nd_text = wm_2nd_text
            Me.wm_2nd_speed = wm_2nd_speed
            Me.wm_2nd_textsize = wm_2nd_textsize
            Me.wm_2nd_textcolor = wm_2nd_textcolor
            Me.wm_2nd_textalpha = wm_2nd_textalpha
        End Sub
    End Class
    
    ''' <summary>
    ''' Links two items by integer identifiers after the credentials; both IDs lack EmitDefaultValue
    ''' false, so an unset one is sent as 0 rather than omitted.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class AddRightToLicenseProfileRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        ''' <summary>
        ''' RightID comes before LicenseProfileID both in Order and in the constructor's argument
        ''' list. Both are Integer, so passing them in swapped order compiles without warning and
        ''' sends each ID under the other's element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public RightID As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public LicenseProfileID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal RightID As Integer, ByVal LicenseProfileID As Integer)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.RightID = RightID
            Me.LicenseProfileID = LicenseProfileID
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries only the credentials and a single LicenseProfileID; unlike
    ''' AddRightToLicenseProfileRequestBody it holds no RightID, so the body identifies the profile
    ''' alone.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class RemoveRightsFromLicenseProfileRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        ''' <summary>
        ''' Always serialized; with the parameterless constructor and no assignment,
        ''' LicenseProfileID goes out as 0.
        ''' </summary>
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
    ''' Holds only the two credential strings that open every other class here; both are
    ''' EmitDefaultValue false, so a body with both left Nothing serializes with no child elements.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class WebServiceLoginRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the two credentials in the same order as their Order values, matching the first
        ''' two parameters of every other constructor in this namespace.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
        End Sub
    End Class
End Namespace
