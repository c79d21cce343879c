' Defines WCF data-contract message bodies that a client fills in and sends to a license service.
' They cover deleting a user group, updating a license profile, adding money to an account by
' email or by user name, and updating a rights record. Each class only holds data: its full
' constructor copies arguments into public fields, and DataContractSerializer writes those fields
' as elements in the sequence set by each member's Order value. Every body begins with the same
' AdminEmail and WebServiceAuthStr pair, so those two values travel with each call. All classes
' share one contract namespace, which becomes part of every element's qualified name, so changing
' it changes the XML the service receives.
Namespace DRMX_CN

#Region "Deleting Actions"
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over this code. GeneratedCode marks the class as
    ''' produced by System.ServiceModel tooling. EditorBrowsable Advanced can hide it from
    ''' IntelliSense lists. DataContract binds serialization to the namespace URI shown, which every
    ''' body in this file repeats.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")> _
    Public Class DeleteUserGroupRequestBody

        ''' <summary>
        ''' EmitDefaultValue:=False makes the serializer leave this element out when the field is
        ''' Nothing, instead of writing an element marked nil.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=0)> _
        Public AdminEmail As String
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=1)> _
        Public WebServiceAuthStr As String
        ''' <summary>
        ''' GroupID has no EmitDefaultValue:=False, so it is always written; a body from the
        ''' parameterless constructor sends GroupID as 0 rather than omitting it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)> _
        Public GroupID As Integer

        ''' <summary>
        ''' Leaves every field at its default, Nothing for the strings and 0 for GroupID, so callers
        ''' can set members one at a time before sending.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Me. is required because each parameter shadows the field of the same name; without it
        ''' each assignment would write the parameter to itself and leave the field unset.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupID As Integer)
            MyBase.New()
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.GroupID = GroupID
        End Sub
    End Class
#End Region


#Region "Modifying Actions"
    ''' <summary>
    ''' Element names default to the field names, so renaming a field here changes the wire format
    ''' even though the code still compiles.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")> _
    Public Class UpdateLicenseProfileRequestBody
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=0)> _
        Public AdminEmail As String
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=1)> _
        Public WebServiceAuthStr As String
        ''' <summary>
        ''' ProfileID is text rather than a number, and like every string member of this class it is
        ''' dropped from the message when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=2)> _
        Public ProfileID As String
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=3)> _
        Public ProfileName As String
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=4)> _
        Public YourProductID As String
        ''' <summary>
        ''' SecurityVersion has the highest Order, 5, so it is written last after the profile and
        ''' product values.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=5)> _
        Public SecurityVersion As String

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Arguments follow the Order values 0 to 5. Because all six are strings, swapping two at a
        ''' call site still compiles and sends each value under the wrong element.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String _
                       , ByVal ProfileID As String, ByVal ProfileName As String _
                       , ByVal YourProductID As String, ByVal SecurityVersion As String)
            MyBase.New()
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.ProfileID = ProfileID
            Me.ProfileName = ProfileName
            Me.YourProductID = YourProductID
            Me.SecurityVersion = SecurityVersion
        End Sub
    End Class

    ''' <summary>
    ''' Identifies the target account by UserEmail; the next class has the same first three members
    ''' and differs only in the last one.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")> _
    Public Class UserAddMoneyRequestBody
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=0)> _
        Public AdminEmail As String
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=1)> _
        Public WebServiceAuthStr As String
        ''' <summary>
        ''' Money is carried as a string. Nothing in this class parses or range-checks it, so the
        ''' given text is sent unchanged, and Nothing omits the element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=2)> _
        Public Money As String
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=3)> _
        Public UserEmail As String

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' All four parameters are strings in Order sequence, so a caller that swaps Money and
        ''' UserEmail gets no compile error.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String _
                       , ByVal Money As String, ByVal UserEmail As String)
            MyBase.New()
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.Money = Money
            Me.UserEmail = UserEmail
        End Sub
    End Class

    ''' <summary>
    ''' Same shape as UserAddMoneyRequestBody, but the fourth member selects the account by user
    ''' name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")> _
    Public Class UserAddMoneyByUserNameRequestBody
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=0)> _
        Public AdminEmail As String
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=1)> _
        Public WebServiceAuthStr As String
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=2)> _
        Public Money As String
        ''' <summary>
        ''' UserName takes Order 3, the slot UserEmail holds in the other body, so the two messages
        ''' differ only in this element's name.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=3)> _
        Public UserName As String

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String _
                       , ByVal Money As String, ByVal UserName As String)
            MyBase.New()
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.Money = Money
            Me.UserName = UserName
        End Sub
    End Class

    ''' <summary>
    ''' Carries 41 members, Order 0 through 40, mixing 25 strings, all with EmitDefaultValue:=False,
    ''' and 16 integers, which have no such setting and are therefore always written.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")> _
    Public Class UpdateRightRequestBody
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=0)> _
        Public AdminEmail As String
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=1)> _
        Public WebServiceAuthStr As String
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=2)> _
        Public RightsID As String
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=3)> _
        Public Description As String
        ''' <summary>
        ''' PlayCount and the date, price and flag members below are strings, so their format is
        ''' whatever the caller supplies; no conversion happens here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=4)> _
        Public PlayCount As String
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=5)> _
        Public BeginDate As String
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=6)> _
        Public ExpirationDate As String
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=7)> _
        Public ExpirationAfterFirstUse As String
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=8)> _
        Public RightsPrice As String
        ''' <summary>
        ''' AllowPrint, AllowClipBoard, AllowDoc and EnableWatermark are string flags; leaving one
        ''' as Nothing drops its element entirely rather than sending a false value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=9)> _
        Public AllowPrint As String
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=10)> _
        Public AllowClipBoard As String
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=11)> _
        Public AllowDoc As String
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=12)> _
        Public EnableWatermark As String
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=13)> _
        Public WatermarkText As String
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=14)> _
        Public WatermarkArea As String
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=15)> _
        Public RandomChangeArea As String
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=16)> _
        Public RandomFrquency As String
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=17)> _
        Public EnableBlacklist As String
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=18)> _
        Public EnableWhitelist As String
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=19)> _
        Public ExpireTimeUnit As String
        ''' <summary>
        ''' PreviewTime is the first Integer member, so it is serialized even when 0; only the
        ''' string members can be left out of the message.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=20)> _
        Public PreviewTime As Integer
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=21)> _
        Public PreviewTimeUnit As String
        <System.Runtime.Serialization.DataMemberAttribute(Order:=22)> _
        Public PreviewPage As Integer
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=23)> _
        Public require_admin_permission As String
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=24)> _
        Public bind_1st_screen As String
        ''' <summary>
        ''' enable_wm_3rd and the eight wm_3rd_ integers that follow, Order 25 to 33, are all always
        ''' emitted. An unset group is therefore sent as nine zero values, not as missing elements.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=25)> _
        Public enable_wm_3rd As Integer
        <System.Runtime.Serialization.DataMemberAttribute(Order:=26)> _
        Public wm_3rd_random_change_angle As Integer
        <System.Runtime.Serialization.DataMemberAttribute(Order:=27)> _
        Public wm_3rd_textalpha As Integer
        <System.Runtime.Serialization.DataMemberAttribute(Order:=28)> _
        Public wm_3rd_rows As Integer
        <System.Runtime.Serialization.DataMemberAttribute(Order:=29)> _
        Public wm_3rd_columns As Integer
        <System.Runtime.Serialization.DataMemberAttribute(Order:=30)> _
        Public wm_3rd_fixed_angle As Integer
        <System.Runtime.Serialization.DataMemberAttribute(Order:=31)> _
        Public wm_3rd_textsize As Integer
        <System.Runtime.Serialization.DataMemberAttribute(Order:=32)> _
        Public wm_3rd_textcolor As Integer
        <System.Runtime.Serialization.DataMemberAttribute(Order:=33)> _
        Public wm_3rd_angle_change_interval As Integer
        ''' <summary>
        ''' wm_3rd_text is the only string in the third watermark group, so it alone can be omitted
        ''' while its numeric settings are still sent.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=34)> _
        Public wm_3rd_text As String
        ''' <summary>
        ''' enable_wm_2nd, Order 35, starts the second watermark group; its text, Order 36, is
        ''' optional in the message, but its four numeric settings, Order 37 to 40, are always
        ''' written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=35)> _
        Public enable_wm_2nd As Integer
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=36)> _
        Public wm_2nd_text As String
        <System.Runtime.Serialization.DataMemberAttribute(Order:=37)> _
        Public wm_2nd_speed As Integer
        <System.Runtime.Serialization.DataMemberAttribute(Order:=38)> _
        Public wm_2nd_textsize As Integer
        <System.Runtime.Serialization.DataMemberAttribute(Order:=39)> _
        Public wm_2nd_textcolor As Integer
        <System.Runtime.Serialization.DataMemberAttribute(Order:=40)> _
        Public wm_2nd_textalpha As Integer

        ''' <summary>
        ''' Leaves strings as Nothing and integers as 0. For example, setting only RightsID
        ''' afterwards yields 17 elements, RightsID plus the 16 integers at 0, while the other 24
        ''' strings are omitted.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub
        ''' <summary>
        ''' Parameters follow Order 0 to 40 exactly. Long runs share a type, such as the 20 strings
        ''' before PreviewTime and the eight integers from wm_3rd_random_change_angle to
        ''' wm_3rd_angle_change_interval, so a misplaced argument compiles and is sent under the
        ''' wrong element.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal RightsID As String, ByVal Description As String, ByVal PlayCount As String, ByVal BeginDate As String, ByVal ExpirationDate As String, ByVal ExpirationAfterFirstUse As String, ByVal RightsPrice As String, ByVal AllowPrint As String, ByVal AllowClipBoard As String, ByVal AllowDoc As String, ByVal EnableWatermark As String, ByVal WatermarkText As String, ByVal WatermarkArea As String, ByVal RandomChangeArea As String, ByVal RandomFrquency As String, ByVal EnableBlacklist As String, ByVal EnableWhitelist As String, ByVal ExpireTimeUnit As String, ByVal PreviewTime As Integer, ByVal PreviewTimeUnit As String, ByVal PreviewPage As Integer, ByVal require_admin_permission As String, ByVal bind_1st_screen As String, ByVal enable_wm_3rd As Integer, ByVal wm_3rd_random_change_angle As Integer, ByVal wm_3rd_textalpha As Integer, ByVal wm_3rd_rows As Integer, ByVal wm_3rd_columns As Integer, ByVal wm_3rd_fixed_angle As Integer, ByVal wm_3rd_textsize As Integer, ByVal wm_3rd_textcolor As Integer, ByVal wm_3rd_angle_change_interval As Integer, ByVal wm_3rd_text As String, ByVal enable_wm_2nd As Integer, ByVal wm_2nd_text As String, ByVal wm_2nd_speed As Integer, ByVal wm_2nd_textsize As Integer, ByVal wm_2nd_textcolor As Integer, ByVal wm_2nd_textalpha As Integer)
            MyBase.New()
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
            ' Integer parameters cannot be Nothing, so PreviewTime and PreviewPage always receive
            ' a number, which the serializer then writes.
            Me.PreviewTime = PreviewTime
            Me.PreviewTimeUnit = PreviewTimeUnit
            Me.PreviewPage = PreviewPage
            Me.require_admin_permission = require_admin_permission
            Me.bind_1st_screen = bind_1st_screen
            ' The third watermark group is assigned in the same order as its Order values, 25 to
            ' 34, so each line can be checked against its field declaration.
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
            ' The second watermark group is assigned last, matching Order 35 to 40, the end of the
            ' serialized body.
            Me.enable_wm_2nd = enable_wm_2nd
            Me.wm_2nd_text = wm_2nd_text
            Me.wm_2nd_speed = wm_2nd_speed
            Me.wm_2nd_textsize = wm_2nd_textsize
            Me.wm_2nd_textcolor = wm_2nd_textcolor
            Me.wm_2nd_textalpha = wm_2nd_textalpha
        End Sub

    End Class
#End Region
End Namespace
