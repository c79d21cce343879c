' Defines four request-body classes that the DataContractSerializer turns into XML: two carry a
' full set of right settings for an update, one adds a license profile, and one links a profile to
' a group. Each class only holds public fields. Callers either pass every value to the positional
' constructor or assign fields after the parameterless one, and the serializer then writes one
' element per field in ascending DataMember Order. Nothing here validates, converts or shares
' state, so each value reaches the service exactly as set. String fields left Nothing are left out
' of the message, while Integer fields are always written. Option Strict Off lets callers pass
' values that need a narrowing conversion, such as a Long for an Integer parameter, and that
' conversion is checked only at run time.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization

Namespace DRMX_CN
    
    ''' <summary>
    ''' Holds the settings for updating a right, including the DisableVirtualMachine setting. The
    ''' contract namespace qualifies every element, so it must match the namespace the service
    ''' expects, or the service will not recognise the elements. DebuggerStepThrough makes the
    ''' debugger step over this type's constructors, and EditorBrowsable Advanced can hide the type
    ''' from member lists in the editor.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class UpdateRightWithDisableVirtualMachineRequestBody
        
        ''' <summary>
        ''' Order 0 puts this element first. All four classes in the namespace begin with AdminEmail
        ''' at Order 0 and WebServiceAuthStr at Order 1. With EmitDefaultValue false, a Nothing
        ''' value means the element is left out rather than sent as nil.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        ''' <summary>
        ''' Sent as a plain body field next to AdminEmail, at the same Order in every class here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        ''' <summary>
        ''' The right is identified by text here, unlike the Integer ID fields of the group-link
        ''' body below.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public RightsID As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Description As String
        
        ''' <summary>
        ''' The count is held as a String and never parsed here, so text that is not a number goes
        ''' to the service unchanged.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public PlayCount As String
        
        ''' <summary>
        ''' No date format is enforced. Whatever text the caller sets is written, and a Nothing
        ''' value drops the element.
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
        ''' On/off settings such as this one are Strings, and no accepted values are checked in this
        ''' class.
        ''' </summary>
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
        ''' No DataMember Name is given, so the element name is the field name exactly as written.
        ''' Renaming this field, or any other, changes the element the service receives.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=16)>  _
        Public RandomFrquency As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=17)>  _
        Public EnableBlacklist As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=18)>  _
        Public EnableWhitelist As String
        
        ''' <summary>
        ''' Order 19 here. In the print-count body the same field sits at Order 21, so code that
        ''' relies on positions must not assume the two classes line up.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=19)>  _
        Public ExpireTimeUnit As String
        
        ''' <summary>
        ''' No EmitDefaultValue false on this Integer, so an unset value is still sent. For example,
        ''' leaving it 0 writes a PreviewTime element holding 0 rather than omitting it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=20)>  _
        Public PreviewTime As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=21)>  _
        Public PreviewTimeUnit As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=22)>  _
        Public PreviewPage As Integer
        
        ''' <summary>
        ''' Order 23, right after PreviewPage. This member and the PrintCount and
        ''' DisableVirtualPrinter pair are what separate this body from the print-count body.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=23)>  _
        Public DisableVirtualMachine As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=24)>  _
        Public require_admin_permission As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=25)>  _
        Public bind_1st_screen As String
        
        ''' <summary>
        ''' An Integer switch, so 0 is always written, unlike the String switches above, which
        ''' disappear when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=26)>  _
        Public enable_wm_3rd As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=27)>  _
        Public wm_3rd_random_change_angle As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=28)>  _
        Public wm_3rd_textalpha As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=29)>  _
        Public wm_3rd_rows As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=30)>  _
        Public wm_3rd_columns As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=31)>  _
        Public wm_3rd_fixed_angle As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=32)>  _
        Public wm_3rd_textsize As Integer
        
        ''' <summary>
        ''' The colour is passed as a single Integer. This class does no conversion from a colour
        ''' type, so the caller must already hold the value in the form the service reads.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=33)>  _
        Public wm_3rd_textcolor As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=34)>  _
        Public wm_3rd_angle_change_interval As Integer
        
        ''' <summary>
        ''' The only String in the wm_3rd group. It is omitted when Nothing, while its Integer
        ''' neighbours are always sent.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=35)>  _
        Public wm_3rd_text As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=36)>  _
        Public enable_wm_2nd As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=37)>  _
        Public wm_2nd_text As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=38)>  _
        Public wm_2nd_speed As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=39)>  _
        Public wm_2nd_textsize As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=40)>  _
        Public wm_2nd_textcolor As Integer
        
        ''' <summary>
        ''' Order 41 is the highest, so this is the last element, giving 42 members at Orders 0 to
        ''' 41.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=41)>  _
        Public wm_2nd_textalpha As Integer
        
        ''' <summary>
        ''' Leaves every String Nothing and every Integer 0. Serializing an untouched instance
        ''' therefore writes only the 16 Integer elements, each holding 0, and no String elements.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow the DataMember Order one for one, 42 in all. Many neighbouring
        ''' parameters are Strings, so swapping two arguments still compiles and sends the values
        ''' under each other's element names.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal RightsID As String, ByVal Description As String, ByVal PlayCount As String, ByVal BeginDate As String, ByVal ExpirationDate As String, ByVal ExpirationAfterFirstUse As String, ByVal RightsPrice As String, ByVal AllowPrint As String, ByVal AllowClipBoard As String, ByVal AllowDoc As String, ByVal EnableWatermark As String, ByVal WatermarkText As String, ByVal WatermarkArea As String, ByVal RandomChangeArea As String, ByVal RandomFrquency As String, ByVal EnableBlacklist As String, ByVal EnableWhitelist As String, ByVal ExpireTimeUnit As String, ByVal PreviewTime As Integer, ByVal PreviewTimeUnit As String, ByVal PreviewPage As Integer, ByVal DisableVirtualMachine As String, ByVal require_admin_permission As String, ByVal bind_1st_screen As String, ByVal enable_wm_3rd As Integer, ByVal wm_3rd_random_change_angle As Integer, ByVal wm_3rd_textalpha As Integer, ByVal wm_3rd_rows As Integer, ByVal wm_3rd_columns As Integer, ByVal wm_3rd_fixed_angle As Integer, ByVal wm_3rd_textsize As Integer, ByVal wm_3rd_textcolor As Integer, ByVal wm_3rd_angle_change_interval As Integer, ByVal wm_3rd_text As String, ByVal enable_wm_2nd As Integer, ByVal wm_2nd_text As String, ByVal wm_2nd_speed As Integer, ByVal wm_2nd_textsize As Integer, ByVal wm_2nd_textcolor As Integer, ByVal wm_2nd_textalpha As Integer)
            MyBase.New
            ' Me. is required because each parameter has the same name as its field. Without it,
            ' the statement would assign the parameter to itself and leave the field unset.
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
            Me.DisableVirtualMachine = DisableVirtualMachine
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
    ''' The same settings as the DisableVirtualMachine body, minus that field. PrintCount and
    ''' DisableVirtualPrinter are inserted at Orders 19 and 20, which moves every later member two
    ''' positions along, for 43 members at Orders 0 to 42.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class UpdateRightWithPrintCountRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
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
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=16)>  _
        Public RandomFrquency As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=17)>  _
        Public EnableBlacklist As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=18)>  _
        Public EnableWhitelist As String
        
        ''' <summary>
        ''' The print count is a String like PlayCount, and it is sent unparsed.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=19)>  _
        Public PrintCount As String
        
        ''' <summary>
        ''' A String setting that is omitted when Nothing, so the service receives no element for it
        ''' unless it is set.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=20)>  _
        Public DisableVirtualPrinter As String
        
        ''' <summary>
        ''' Order 21 here against 19 in the other update body, because of the two inserted members
        ''' before it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=21)>  _
        Public ExpireTimeUnit As String
        
        ''' <summary>
        ''' An Integer with no EmitDefaultValue false, so 0 is written when it is not set.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=22)>  _
        Public PreviewTime As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=23)>  _
        Public PreviewTimeUnit As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=24)>  _
        Public PreviewPage As Integer
        
        ''' <summary>
        ''' Follows PreviewPage directly at Order 25, since this class has no DisableVirtualMachine
        ''' member between them.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=25)>  _
        Public require_admin_permission As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=26)>  _
        Public bind_1st_screen As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=27)>  _
        Public enable_wm_3rd As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=28)>  _
        Public wm_3rd_random_change_angle As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=29)>  _
        Public wm_3rd_textalpha As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=30)>  _
        Public wm_3rd_rows As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=31)>  _
        Public wm_3rd_columns As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=32)>  _
        Public wm_3rd_fixed_angle As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=33)>  _
        Public wm_3rd_textsize As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=34)>  _
        Public wm_3rd_textcolor As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=35)>  _
        Public wm_3rd_angle_change_interval As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=36)>  _
        Public wm_3rd_text As String
        
        ''' <summary>
        ''' The same Integer switch as in the other body, shifted to Order 37, and always written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=37)>  _
        Public enable_wm_2nd As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=38)>  _
        Public wm_2nd_text As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=39)>  _
        Public wm_2nd_speed As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=40)>  _
        Public wm_2nd_textsize As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=41)>  _
        Public wm_2nd_textcolor As Integer
        
        ''' <summary>
        ''' The last element at Order 42.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=42)>  _
        Public wm_2nd_textalpha As Integer
        
        ''' <summary>
        ''' The Strings stay Nothing and the same 16 Integers stay 0, so an untouched instance sends
        ''' 16 zero elements and nothing else.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' 43 positional parameters in Order sequence, with PrintCount and DisableVirtualPrinter as
        ''' the 20th and 21st. The argument count differs from the other update body, so a call
        ''' written for one will not bind to the other.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal RightsID As String, ByVal Description As String, ByVal PlayCount As String, ByVal BeginDate As String, ByVal ExpirationDate As String, ByVal ExpirationAfterFirstUse As String, ByVal RightsPrice As String, ByVal AllowPrint As String, ByVal AllowClipBoard As String, ByVal AllowDoc As String, ByVal EnableWatermark As String, ByVal WatermarkText As String, ByVal WatermarkArea As String, ByVal RandomChangeArea As String, ByVal RandomFrquency As String, ByVal EnableBlacklist As String, ByVal EnableWhitelist As String, ByVal PrintCount As String, ByVal DisableVirtualPrinter As String, ByVal ExpireTimeUnit As String, ByVal PreviewTime As Integer, ByVal PreviewTimeUnit As String, ByVal PreviewPage As Integer, ByVal require_admin_permission As String, ByVal bind_1st_screen As String, ByVal enable_wm_3rd As Integer, ByVal wm_3rd_random_change_angle As Integer, ByVal wm_3rd_textalpha As Integer, ByVal wm_3rd_rows As Integer, ByVal wm_3rd_columns As Integer, ByVal wm_3rd_fixed_angle As Integer, ByVal wm_3rd_textsize As Integer, ByVal wm_3rd_textcolor As Integer, ByVal wm_3rd_angle_change_interval As Integer, ByVal wm_3rd_text As String, ByVal enable_wm_2nd As Integer, ByVal wm_2nd_text As String, ByVal wm_2nd_speed As Integer, ByVal wm_2nd_textsize As Integer, ByVal wm_2nd_textcolor As Integer, ByVal wm_2nd_textalpha As Integer)
            MyBase.New
            ' Me. separates each field from the parameter of the same name. Dropping it would
            ' leave the field at its default.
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
    ''' Carries the values for adding a license profile. All five members are Strings with
    ''' EmitDefaultValue false, so any member left Nothing is simply missing from the message.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class AddLicenseProfileRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public ProfileName As String
        
        ''' <summary>
        ''' A String, so the product identifier is sent as text with no format checked here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public YourProductID As String
        
        ''' <summary>
        ''' An on/off setting held as a String. A Nothing value omits the element rather than
        ''' sending a false value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public ForceInternet As String
        
        ''' <summary>
        ''' Leaves all five Strings Nothing, which serializes to a body with no child elements.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The five parameters follow Orders 0 to 4. All are Strings, so argument order is not
        ''' checked by the compiler.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal ProfileName As String, ByVal YourProductID As String, ByVal ForceInternet As String)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.ProfileName = ProfileName
            Me.YourProductID = YourProductID
            Me.ForceInternet = ForceInternet
        End Sub
    End Class
    
    ''' <summary>
    ''' Links an existing license profile to a group by numeric IDs. Both IDs are Integers without
    ''' EmitDefaultValue false, so they are always sent.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class AddLicenseProfileToGroupRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        ''' <summary>
        ''' An Integer, unlike the String RightsID of the update bodies. An unset ID is written as 0
        ''' instead of being omitted.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public LicenseProfileID As Integer
        
        ''' <summary>
        ''' Also always written, so a GroupID left unset reaches the service as 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public GroupID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The Integer parameters come after the two Strings. Under Option Strict Off, a String
        ''' argument here is converted at run time and throws if it is not numeric.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal LicenseProfileID As Integer, ByVal GroupID As Integer)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.LicenseProfileID = LicenseProfileID
            Me.GroupID = GroupID
        End Sub
    End Class
End Namespace
