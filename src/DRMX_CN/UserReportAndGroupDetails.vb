Imports System.Runtime.Serialization

Namespace DRMX_CN
    
    ''' <summary>
    ''' Profile record of one user account exchanged with the licensing service. Its Name and
    ''' Namespace must match the service contract exactly, or elements will not bind and required
    ''' members will fail. Each setter raises PropertyChanged only when the stored value actually
    ''' changes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="UserDetails", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService"),  _
     System.SerializableAttribute()>  _
    Public Class UserDetails
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized keeps the unknown-element bag out of binary serialization, which the
        ''' Serializable attribute enables. The bag is carried only by the data contract serializer.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets binary deserialization accept a stream that lacks this field, leaving
        ''' it Nothing instead of failing. This affects only the binary format, not the XML
        ''' contract.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserNameField As String
        
        ''' <summary>
        ''' The field holds the text exactly as it was last assigned or deserialized. Nothing in
        ''' this class trims, checks or transforms it before it goes on the wire.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PasswordField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EmailField As String
        
        ''' <summary>
        ''' Value-type fields carry no OptionalField, so a binary stream without them fails to
        ''' deserialize. Their data members are also IsRequired, so an XML message without them
        ''' fails too.
        ''' </summary>
        Private RegisterDateField As Date
        
        ''' <summary>
        ''' Both date fields start at Date.MinValue on a new object. The data members are required
        ''' and still emit defaults, so an object sent before they are set carries Date.MinValue on
        ''' the wire rather than leaving the element out.
        ''' </summary>
        Private UpdateDateField As Date
        
        ''' <summary>
        ''' The Boolean fields default to False. A freshly built object reads False for IsApproved,
        ''' IsLockedOut and IsSuperUser until they are set. It also sends False for each, because
        ''' required members are always written.
        ''' </summary>
        Private IsApprovedField As Boolean
        
        Private IsLockedOutField As Boolean
        
        Private IsSuperUserField As Boolean
        
        ''' <summary>
        ''' AdminID and GroupID also appear under the same names as required members of
        ''' GroupDetails. Nothing in these classes links the two, so any copying of values between
        ''' them happens outside this code.
        ''' </summary>
        Private AdminIDField As Integer
        
        Private GroupIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FullNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TitleField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CompanyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AddressField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CityField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ProvinceField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ZipField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CountryField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PhoneField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CompanyURLField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IPField As String
        
        ''' <summary>
        ''' Decimal keeps 28 to 29 significant digits with exact base-ten fractions. An amount such
        ''' as 0.1 is therefore held exactly rather than rounded as a Double would round it.
        ''' </summary>
        Private MoneyField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SQuestionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SAnswerField As String
        
        ''' <summary>
        ''' CustomerID and BindNum close the contract at Orders 24 and 25. A member appended with
        ''' Order 26 or higher leaves the current elements in place, while a lower number would slot
        ''' it between them.
        ''' </summary>
        Private CustomerIDField As Integer
        
        Private BindNumField As Integer
        
        ''' <summary>
        ''' ExtensionData holds elements the service sends that this contract does not declare.
        ''' Keeping it lets them go back unchanged when this object is returned to the service.
        ''' Clearing it drops them.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                ' This stays Nothing on an object built in code until the serializer or a caller
                ' sets it. ExtensionDataObject exposes nothing by name, so code can only hand the
                ' bag back, not read its contents.
                Return Me.extensionDataField
            End Get
            Set
                ' Unlike the data-member setters, this one raises no PropertyChanged. Listeners
                ' are not told when the unknown-element bag is replaced or cleared.
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' UserName has no Order, so it is written before Password (Order 1) and every later
        ''' member. EmitDefaultValue false means that when UserName is Nothing the element is left
        ''' out entirely instead of sent as nil.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property UserName() As String
            Get
                ' The getter returns the stored reference itself. A reply that omitted the element
                ' leaves Nothing here, so code that dereferences any string member needs a Nothing
                ' check first.
                Return Me.UserNameField
            End Get
            Set
                ' Strings are compared by reference, not by text. Assigning an equal string held
                ' in a different instance still stores it and raises PropertyChanged. Assigning
                ' the same instance again raises nothing.
                If (Object.ReferenceEquals(Me.UserNameField, value) <> true) Then
                    Me.UserNameField = value
                    ' The literal must match the property name exactly. If the property is renamed
                    ' without updating this string, listeners keyed on the name wait for a notice
                    ' that never comes.
                    Me.RaisePropertyChanged("UserName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places Password right after the unordered UserName, and Email at Order 2 follows
        ''' it. The serializer reads members only in this sequence. An element that arrives out of
        ''' order does not bind to its member and is kept in ExtensionData instead.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property Password() As String
            Get
                Return Me.PasswordField
            End Get
            Set
                ' Setting Password to Nothing when it holds text stores Nothing and raises a
                ' notice. On the next send the element is omitted, because EmitDefaultValue is
                ' false.
                If (Object.ReferenceEquals(Me.PasswordField, value) <> true) Then
                    Me.PasswordField = value
                    Me.RaisePropertyChanged("Password")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Email, like every string member in this class, is optional on the wire. IsRequired stays
        ''' at its default of False, so a reply without the element is accepted and the member stays
        ''' Nothing.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property Email() As String
            Get
                Return Me.EmailField
            End Get
            Set
                If (Object.ReferenceEquals(Me.EmailField, value) <> true) Then
                    Me.EmailField = value
                    Me.RaisePropertyChanged("Email")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' IsRequired makes deserialization throw a SerializationException when the service omits
        ''' this element. A missing date never silently becomes Date.MinValue.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=3)>  _
        Public Property RegisterDate() As Date
            Get
                ' The Date comes back exactly as deserialized, including its Kind. A value sent
                ' with a Z suffix reads back as Utc, one with an offset reads back as Local, and
                ' one with no zone reads back as Unspecified.
                Return Me.RegisterDateField
            End Get
            Set
                ' Date.Equals compares ticks only and ignores Kind. Assigning the same ticks with
                ' a different Kind (Utc versus Local) therefore stores nothing and raises no
                ' change notice.
                If (Me.RegisterDateField.Equals(value) <> true) Then
                    ' Because the check ignores Kind, a value that differs only in Kind is dropped
                    ' here. The serializer would still have written it differently, with or
                    ' without a zone suffix.
                    Me.RegisterDateField = value
                    Me.RaisePropertyChanged("RegisterDate")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4 keeps UpdateDate directly after RegisterDate. Nothing here checks that
        ''' UpdateDate is on or after RegisterDate, so any pair the service sends is stored as it
        ''' is.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=4)>  _
        Public Property UpdateDate() As Date
            Get
                Return Me.UpdateDateField
            End Get
            Set
                If (Me.UpdateDateField.Equals(value) <> true) Then
                    Me.UpdateDateField = value
                    Me.RaisePropertyChanged("UpdateDate")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' A required Boolean has no third state. On a deserialized object False means the service
        ''' sent False, because an absent element throws during reading instead of leaving the
        ''' default.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=5)>  _
        Public Property IsApproved() As Boolean
            Get
                Return Me.IsApprovedField
            End Get
            Set
                ' Boolean.Equals keeps repeated assignments silent. Setting True twice in a row
                ' raises one notice, on the first assignment only.
                If (Me.IsApprovedField.Equals(value) <> true) Then
                    Me.IsApprovedField = value
                    Me.RaisePropertyChanged("IsApproved")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Orders 5 to 7 fix the three flags in the sequence IsApproved, IsLockedOut, IsSuperUser.
        ''' Swapping two Order values swaps their elements on the wire.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=6)>  _
        Public Property IsLockedOut() As Boolean
            Get
                Return Me.IsLockedOutField
            End Get
            Set
                If (Me.IsLockedOutField.Equals(value) <> true) Then
                    Me.IsLockedOutField = value
                    Me.RaisePropertyChanged("IsLockedOut")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=7)>  _
        Public Property IsSuperUser() As Boolean
            Get
                Return Me.IsSuperUserField
            End Get
            Set
                If (Me.IsSuperUserField.Equals(value) <> true) Then
                    Me.IsSuperUserField = value
                    Me.RaisePropertyChanged("IsSuperUser")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Integer members accept any value, zero and negatives included. The class does not check
        ''' that an ID refers to anything.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=8)>  _
        Public Property AdminID() As Integer
            Get
                Return Me.AdminIDField
            End Get
            Set
                ' A new object holds 0 here. Setting AdminID to 0 therefore raises nothing,
                ' setting it to 7 raises one notice, and setting 7 again raises none.
                If (Me.AdminIDField.Equals(value) <> true) Then
                    Me.AdminIDField = value
                    Me.RaisePropertyChanged("AdminID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 9 ends the run of required members that starts at Order 3. The next block, Orders
        ''' 10 to 20, is made up entirely of optional strings.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=9)>  _
        Public Property GroupID() As Integer
            Get
                Return Me.GroupIDField
            End Get
            Set
                If (Me.GroupIDField.Equals(value) <> true) Then
                    Me.GroupIDField = value
                    Me.RaisePropertyChanged("GroupID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' EmitDefaultValue false and the default IsRequired work together. FullName is left out of
        ''' the message when it is Nothing, and it is accepted when missing, so a round trip of an
        ''' unset member keeps it Nothing.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=10)>  _
        Public Property FullName() As String
            Get
                Return Me.FullNameField
            End Get
            Set
                ' Assigning Nothing over Nothing raises no notice, because ReferenceEquals treats
                ' two Nothing references as equal.
                If (Object.ReferenceEquals(Me.FullNameField, value) <> true) Then
                    Me.FullNameField = value
                    Me.RaisePropertyChanged("FullName")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=11)>  _
        Public Property Title() As String
            Get
                Return Me.TitleField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TitleField, value) <> true) Then
                    Me.TitleField = value
                    Me.RaisePropertyChanged("Title")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=12)>  _
        Public Property Company() As String
            Get
                Return Me.CompanyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CompanyField, value) <> true) Then
                    Me.CompanyField = value
                    Me.RaisePropertyChanged("Company")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Address, City, Province, Zip and Country are separate free-text members. The class keeps
        ''' no link between them and neither composes nor checks them.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=13)>  _
        Public Property Address() As String
            Get
                Return Me.AddressField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AddressField, value) <> true) Then
                    Me.AddressField = value
                    Me.RaisePropertyChanged("Address")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=14)>  _
        Public Property City() As String
            Get
                Return Me.CityField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CityField, value) <> true) Then
                    Me.CityField = value
                    Me.RaisePropertyChanged("City")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=15)>  _
        Public Property Province() As String
            Get
                Return Me.ProvinceField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ProvinceField, value) <> true) Then
                    Me.ProvinceField = value
                    Me.RaisePropertyChanged("Province")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Zip is a String, not a number, so leading zeros survive. "01234" is stored and sent with
        ''' all five characters.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=16)>  _
        Public Property Zip() As String
            Get
                Return Me.ZipField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ZipField, value) <> true) Then
                    Me.ZipField = value
                    Me.RaisePropertyChanged("Zip")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=17)>  _
        Public Property Country() As String
            Get
                Return Me.CountryField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CountryField, value) <> true) Then
                    Me.CountryField = value
                    Me.RaisePropertyChanged("Country")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=18)>  _
        Public Property Phone() As String
            Get
                Return Me.PhoneField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PhoneField, value) <> true) Then
                    Me.PhoneField = value
                    Me.RaisePropertyChanged("Phone")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' CompanyURL is held as plain text with no Uri parsing, so a malformed value is stored and
        ''' sent without error.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=19)>  _
        Public Property CompanyURL() As String
            Get
                Return Me.CompanyURLField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CompanyURLField, value) <> true) Then
                    Me.CompanyURLField = value
                    Me.RaisePropertyChanged("CompanyURL")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 20 is the last optional string before the required Money member at Order 21.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=20)>  _
        Public Property IP() As String
            Get
                Return Me.IPField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IPField, value) <> true) Then
                    Me.IPField = value
                    Me.RaisePropertyChanged("IP")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Money is required on the wire, so a missing element is an error rather than a zero
        ''' balance.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=21)>  _
        Public Property Money() As Decimal
            Get
                ' Before Money is set, a new object returns 0. Because the member is required and
                ' still emits defaults, it sends 0 rather than leaving the element out.
                Return Me.MoneyField
            End Get
            Set
                ' Decimal.Equals ignores scale, so 1.0 and 1.00 count as equal. Assigning 1.00
                ' over 1.0 keeps the old value with its old scale and raises no notice.
                If (Me.MoneyField.Equals(value) <> true) Then
                    Me.MoneyField = value
                    Me.RaisePropertyChanged("Money")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Orders 22 and 23 sit between the required Money and CustomerID members. Either of these
        ''' optional strings can be omitted without moving the required elements around them.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=22)>  _
        Public Property SQuestion() As String
            Get
                Return Me.SQuestionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SQuestionField, value) <> true) Then
                    Me.SQuestionField = value
                    Me.RaisePropertyChanged("SQuestion")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=23)>  _
        Public Property SAnswer() As String
            Get
                Return Me.SAnswerField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SAnswerField, value) <> true) Then
                    Me.SAnswerField = value
                    Me.RaisePropertyChanged("SAnswer")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' CustomerID and BindNum here are required Integers, the same pair GroupDetails carries at
        ''' Orders 6 and 7.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=24)>  _
        Public Property CustomerID() As Integer
            Get
                Return Me.CustomerIDField
            End Get
            Set
                If (Me.CustomerIDField.Equals(value) <> true) Then
                    Me.CustomerIDField = value
                    Me.RaisePropertyChanged("CustomerID")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=25)>  _
        Public Property BindNum() As Integer
            Get
                Return Me.BindNumField
            End Get
            Set
                If (Me.BindNumField.Equals(value) <> true) Then
                    Me.BindNumField = value
                    Me.RaisePropertyChanged("BindNum")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The serializer fills objects through these property setters, so this event can fire
        ''' while a message is read. A newly created object has no handlers attached yet.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The event is raised synchronously on the setting thread, after the field already holds
        ''' the new value. With no handler attached RaiseEvent does nothing. An exception thrown by
        ''' a handler reaches the caller of the setter, but the new value stays stored.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is built on every call. Me is passed as the sender,
            ' so one handler attached to several records can tell them apart.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Billing and usage report returned by the service. Every member is a required value type, so
    ''' a reply missing any element is rejected instead of reading as zero.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReportDetails", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService"),  _
     System.SerializableAttribute()>  _
    Public Class ReportDetails
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' None of the ReportDetails fields apart from the extension bag carries OptionalField. A
        ''' binary stream must therefore contain every one of them, or deserialization throws.
        ''' </summary>
        Private BalanceField As Decimal
        
        Private MonthlyFeeField As Decimal
        
        Private LicenseFeeField As Decimal
        
        Private TotalLicensesField As Integer
        
        Private TotalCostField As Decimal
        
        ''' <summary>
        ''' The four Cost fields and the four Count fields pair up by period name but are
        ''' independent values. No setter updates one from another.
        ''' </summary>
        Private CostTodayField As Decimal
        
        Private CostYesterdayField As Decimal
        
        Private CostThisMonthField As Decimal
        
        Private CostLastMonthField As Decimal
        
        Private CountTodayField As Integer
        
        Private CountYesterdayField As Integer
        
        Private CountThisMonthField As Integer
        
        Private CountLastMonthField As Integer
        
        Private Date1Field As Date
        
        Private Date2Field As Date
        
        ''' <summary>
        ''' Long holds up to 9,223,372,036,854,775,807, so even a count of many terabytes fits
        ''' without overflow.
        ''' </summary>
        Private YesterdayBytesField As Long
        
        ''' <summary>
        ''' Each Bytes field is followed by a Decimal Overage field for the same period. The class
        ''' stores both as sent and computes neither from the other.
        ''' </summary>
        Private YesterdayOverageField As Decimal
        
        Private ThisMonthBytesField As Long
        
        Private ThisMonthOverageField As Decimal
        
        Private LastMonthBytesField As Long
        
        Private LastMonthOverageField As Decimal
        
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                ' Elements a reply carries beyond the members below end up here. Code can pass
                ' them back to the service but cannot read them by name.
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Balance and MonthlyFee have no Order, so they are written before every ordered member
        ''' and sorted alphabetically by name. On the wire Balance comes first, then MonthlyFee,
        ''' then LicenseFee (Order 2). Adding an Order here, or renaming either member, moves the
        ''' element and breaks a peer that expects the current sequence.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property Balance() As Decimal
            Get
                ' On a deserialized report Balance always holds a value the service sent, since
                ' the required element cannot be missing. A negative amount is accepted as it is.
                Return Me.BalanceField
            End Get
            Set
                If (Me.BalanceField.Equals(value) <> true) Then
                    Me.BalanceField = value
                    Me.RaisePropertyChanged("Balance")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property MonthlyFee() As Decimal
            Get
                Return Me.MonthlyFeeField
            End Get
            Set
                If (Me.MonthlyFeeField.Equals(value) <> true) Then
                    Me.MonthlyFeeField = value
                    Me.RaisePropertyChanged("MonthlyFee")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' No member uses Order 1, and the gap is harmless because only the relative order counts.
        ''' Members are written by ascending Order, with ties broken alphabetically. Reusing or
        ''' renumbering a value moves elements and must match the service contract.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=2)>  _
        Public Property LicenseFee() As Decimal
            Get
                Return Me.LicenseFeeField
            End Get
            Set
                If (Me.LicenseFeeField.Equals(value) <> true) Then
                    Me.LicenseFeeField = value
                    Me.RaisePropertyChanged("LicenseFee")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3 puts TotalLicenses between LicenseFee and TotalCost. A reply whose count does
        ''' not fit a 32-bit Integer, such as 3,000,000,000, fails to read rather than wrapping
        ''' around.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=3)>  _
        Public Property TotalLicenses() As Integer
            Get
                Return Me.TotalLicensesField
            End Get
            Set
                If (Me.TotalLicensesField.Equals(value) <> true) Then
                    Me.TotalLicensesField = value
                    Me.RaisePropertyChanged("TotalLicenses")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=4)>  _
        Public Property TotalCost() As Decimal
            Get
                Return Me.TotalCostField
            End Get
            Set
                If (Me.TotalCostField.Equals(value) <> true) Then
                    Me.TotalCostField = value
                    Me.RaisePropertyChanged("TotalCost")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Orders 5 to 8 fix the cost elements in the order today, yesterday, this month, last
        ''' month. Orders 9 to 12 repeat that order for the counts.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=5)>  _
        Public Property CostToday() As Decimal
            Get
                Return Me.CostTodayField
            End Get
            Set
                If (Me.CostTodayField.Equals(value) <> true) Then
                    Me.CostTodayField = value
                    Me.RaisePropertyChanged("CostToday")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=6)>  _
        Public Property CostYesterday() As Decimal
            Get
                Return Me.CostYesterdayField
            End Get
            Set
                If (Me.CostYesterdayField.Equals(value) <> true) Then
                    Me.CostYesterdayField = value
                    Me.RaisePropertyChanged("CostYesterday")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=7)>  _
        Public Property CostThisMonth() As Decimal
            Get
                Return Me.CostThisMonthField
            End Get
            Set
                If (Me.CostThisMonthField.Equals(value) <> true) Then
                    Me.CostThisMonthField = value
                    Me.RaisePropertyChanged("CostThisMonth")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=8)>  _
        Public Property CostLastMonth() As Decimal
            Get
                Return Me.CostLastMonthField
            End Get
            Set
                If (Me.CostLastMonthField.Equals(value) <> true) Then
                    Me.CostLastMonthField = value
                    Me.RaisePropertyChanged("CostLastMonth")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Counts accept zero and negative values. Nothing here requires CountToday to stay within
        ''' CountThisMonth or any other total.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=9)>  _
        Public Property CountToday() As Integer
            Get
                Return Me.CountTodayField
            End Get
            Set
                If (Me.CountTodayField.Equals(value) <> true) Then
                    Me.CountTodayField = value
                    Me.RaisePropertyChanged("CountToday")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=10)>  _
        Public Property CountYesterday() As Integer
            Get
                Return Me.CountYesterdayField
            End Get
            Set
                If (Me.CountYesterdayField.Equals(value) <> true) Then
                    Me.CountYesterdayField = value
                    Me.RaisePropertyChanged("CountYesterday")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=11)>  _
        Public Property CountThisMonth() As Integer
            Get
                Return Me.CountThisMonthField
            End Get
            Set
                If (Me.CountThisMonthField.Equals(value) <> true) Then
                    Me.CountThisMonthField = value
                    Me.RaisePropertyChanged("CountThisMonth")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=12)>  _
        Public Property CountLastMonth() As Integer
            Get
                Return Me.CountLastMonthField
            End Get
            Set
                If (Me.CountLastMonthField.Equals(value) <> true) Then
                    Me.CountLastMonthField = value
                    Me.RaisePropertyChanged("CountLastMonth")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Date1 and Date2 are required. Their values are taken as sent and never compared or
        ''' checked against each other here.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=13)>  _
        Public Property Date1() As Date
            Get
                Return Me.Date1Field
            End Get
            Set
                If (Me.Date1Field.Equals(value) <> true) Then
                    Me.Date1Field = value
                    Me.RaisePropertyChanged("Date1")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=14)>  _
        Public Property Date2() As Date
            Get
                Return Me.Date2Field
            End Get
            Set
                If (Me.Date2Field.Equals(value) <> true) Then
                    Me.Date2Field = value
                    Me.RaisePropertyChanged("Date2")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Byte counts are Long because an Integer caps at 2,147,483,647, about 2 GiB. A single
        ''' month of traffic can pass that, and 3,000,000,000 bytes fits only in a Long. Narrowing
        ''' the type would overflow on deserialization.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=15)>  _
        Public Property YesterdayBytes() As Long
            Get
                Return Me.YesterdayBytesField
            End Get
            Set
                If (Me.YesterdayBytesField.Equals(value) <> true) Then
                    Me.YesterdayBytesField = value
                    Me.RaisePropertyChanged("YesterdayBytes")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=16)>  _
        Public Property YesterdayOverage() As Decimal
            Get
                Return Me.YesterdayOverageField
            End Get
            Set
                If (Me.YesterdayOverageField.Equals(value) <> true) Then
                    Me.YesterdayOverageField = value
                    Me.RaisePropertyChanged("YesterdayOverage")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 17 follows YesterdayOverage. Each Bytes member is immediately followed by its
        ''' Overage member, so each period's pair sits together on the wire.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=17)>  _
        Public Property ThisMonthBytes() As Long
            Get
                Return Me.ThisMonthBytesField
            End Get
            Set
                If (Me.ThisMonthBytesField.Equals(value) <> true) Then
                    Me.ThisMonthBytesField = value
                    Me.RaisePropertyChanged("ThisMonthBytes")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=18)>  _
        Public Property ThisMonthOverage() As Decimal
            Get
                Return Me.ThisMonthOverageField
            End Get
            Set
                If (Me.ThisMonthOverageField.Equals(value) <> true) Then
                    Me.ThisMonthOverageField = value
                    Me.RaisePropertyChanged("ThisMonthOverage")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=19)>  _
        Public Property LastMonthBytes() As Long
            Get
                Return Me.LastMonthBytesField
            End Get
            Set
                If (Me.LastMonthBytesField.Equals(value) <> true) Then
                    Me.LastMonthBytesField = value
                    Me.RaisePropertyChanged("LastMonthBytes")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 20 is the highest in ReportDetails. A member appended later needs Order 21 or more
        ''' to stay after it without reshuffling existing elements.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=20)>  _
        Public Property LastMonthOverage() As Decimal
            Get
                Return Me.LastMonthOverageField
            End Get
            Set
                If (Me.LastMonthOverageField.Equals(value) <> true) Then
                    Me.LastMonthOverageField = value
                    Me.RaisePropertyChanged("LastMonthOverage")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Each ReportDetails instance keeps its own handler list. Attaching to one report does not
        ''' observe changes on another.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The method is Protected and not Overridable. A subclass can raise notices for its own
        ''' properties through it but cannot change how they are raised.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Access settings for one user group. Integer and Boolean members are required, while the
    ''' string members may be absent and then remain Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GroupDetails", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService"),  _
     System.SerializableAttribute()>  _
    Public Class GroupDetails
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' GroupID is the only required member without an Order, so it is the first element
        ''' written.
        ''' </summary>
        Private GroupIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GroupNameField As String
        
        ''' <summary>
        ''' A new GroupDetails holds 0 in AdminID, CustomerID and BindNum. These members are
        ''' required, so they are sent as 0 if they are never set.
        ''' </summary>
        Private AdminIDField As Integer
        
        ''' <summary>
        ''' IP1 and IP2 are independent optional strings. Either can be Nothing while the other is
        ''' set, and neither is parsed or compared here.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IP1Field As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IP2Field As String
        
        ''' <summary>
        ''' RequireLogin defaults to False on a new object and is always written. An unset group
        ''' therefore goes out with False rather than with no element.
        ''' </summary>
        Private RequireLoginField As Boolean
        
        Private CustomerIDField As Integer
        
        Private BindNumField As Integer
        
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' GroupID and GroupName have no Order, so they go first in ordinal name order. "GroupID"
        ''' sorts before "GroupName" because 'I' (0x49) is less than 'N' (0x4E). AdminID (Order 2)
        ''' always follows both.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property GroupID() As Integer
            Get
                Return Me.GroupIDField
            End Get
            Set
                ' Only real changes reach handlers. Changing GroupID from 3 to 4 raises one
                ' notice, and then setting 4 again raises nothing.
                If (Me.GroupIDField.Equals(value) <> true) Then
                    Me.GroupIDField = value
                    Me.RaisePropertyChanged("GroupID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' GroupName is optional: when Nothing it is not emitted, and when it is absent it stays
        ''' Nothing after deserialization.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property GroupName() As String
            Get
                Return Me.GroupNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.GroupNameField, value) <> true) Then
                    Me.GroupNameField = value
                    Me.RaisePropertyChanged("GroupName")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=2)>  _
        Public Property AdminID() As Integer
            Get
                Return Me.AdminIDField
            End Get
            Set
                If (Me.AdminIDField.Equals(value) <> true) Then
                    Me.AdminIDField = value
                    Me.RaisePropertyChanged("AdminID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Orders 3 and 4 keep IP1 before IP2. Both are optional, so a reply may carry either, both
        ''' or neither.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Property IP1() As String
            Get
                Return Me.IP1Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.IP1Field, value) <> true) Then
                    Me.IP1Field = value
                    Me.RaisePropertyChanged("IP1")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public Property IP2() As String
            Get
                Return Me.IP2Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.IP2Field, value) <> true) Then
                    Me.IP2Field = value
                    Me.RaisePropertyChanged("IP2")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 5 places the flag between the two optional strings and the required CustomerID and
        ''' BindNum pair.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=5)>  _
        Public Property RequireLogin() As Boolean
            Get
                Return Me.RequireLoginField
            End Get
            Set
                If (Me.RequireLoginField.Equals(value) <> true) Then
                    Me.RequireLoginField = value
                    Me.RaisePropertyChanged("RequireLogin")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=6)>  _
        Public Property CustomerID() As Integer
            Get
                Return Me.CustomerIDField
            End Get
            Set
                If (Me.CustomerIDField.Equals(value) <> true) Then
                    Me.CustomerIDField = value
                    Me.RaisePropertyChanged("CustomerID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 7 closes GroupDetails. A new member numbered 8 or above is appended after BindNum
        ''' without moving any existing element.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=7)>  _
        Public Property BindNum() As Integer
            Get
                Return Me.BindNumField
            End Get
            Set
                If (Me.BindNumField.Equals(value) <> true) Then
                    Me.BindNumField = value
                    Me.RaisePropertyChanged("BindNum")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A notice is raised with Me as sender for each change to a data member. ExtensionData
            ' never raises one, because its setter does not call this method.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Untyped list that serializes each item as an "anyType" element. Items come back as Object,
    ''' and only types the serializer knows can be read back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="ArrayOfAnyType", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", ItemName:="anyType"),  _
     System.SerializableAttribute()>  _
    Public Class ArrayOfAnyType
        Inherits System.Collections.Generic.List(Of Object)
    End Class
End Namespace
