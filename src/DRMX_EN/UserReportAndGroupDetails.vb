' Defines three data-contract classes that carry a user record, a set of report figures and a
' group record to and from a WCF service, plus a list type for untyped arrays. Each class keeps
' its values in private fields and exposes them through properties marked with DataMember, so
' DataContractSerializer reads and writes them in a fixed element order. Every setter raises
' PropertyChanged through the class's own RaisePropertyChanged helper when it stores a new value.
' ExtensionData on each class holds elements the serializer could not map, so they can be written
' back on the next send. No setter validates or transforms its input; each stores exactly what it
' is given.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.ServiceModel

Namespace DRMX_EN
    
    ''' <summary>
    ''' Holds one user record. String members are optional on the wire and left out when Nothing.
    ''' Dates, flags, IDs, Money, CustomerID and BindNum are required, so a message missing any of
    ''' them fails to deserialize. The Name and Namespace pair in DataContract fixes the XML element
    ''' name and namespace; the service must use the same pair. Serializable also lets the object go
    ''' through formatter-based serialization such as BinaryFormatter, where the OptionalField and
    ''' NonSerialized marks on the fields apply. DebuggerStepThrough makes the debugger step over
    ''' these accessors.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="UserDetails", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseServic"& _ 
        "e")>  _
    Public Class UserDetails
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Buffer for XML elements received from the service that match no DataMember.
        ''' NonSerialized keeps it out of formatter-based serialization, so a copy made that way
        ''' loses any round-tripped elements.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets formatter-based deserialization accept a stream that lacks this field
        ''' and leave it Nothing. Every string field in this class carries the same mark.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PasswordField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EmailField As String
        
        ''' <summary>
        ''' Value-type fields carry no OptionalField mark, so a formatter stream that lacks one of
        ''' them is rejected rather than defaulted. Left unset, this Date holds Date.MinValue, and
        ''' because the matching property is required, that minimum value is what gets sent.
        ''' </summary>
        Private RegisterDateField As Date
        
        Private UpdateDateField As Date
        
        Private IsApprovedField As Boolean
        
        Private IsLockedOutField As Boolean
        
        Private IsSuperUserField As Boolean
        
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
        ''' Decimal keeps its scale, so 5.0 and 5.00 are stored as written even though they compare
        ''' equal.
        ''' </summary>
        Private MoneyField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SQuestionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SAnswerField As String
        
        Private CustomerIDField As Integer
        
        Private BindNumField As Integer
        
        ''' <summary>
        ''' DataContractSerializer fills this with any elements it could not map to a DataMember and
        ''' writes them back out on serialization, so unknown service fields survive a
        ''' read-modify-send cycle. Unlike the data properties, this setter raises no
        ''' PropertyChanged.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With no Order given, the serializer places this member ahead of every member that has an
        ''' explicit Order, so UserName is written first, before Password at Order 1.
        ''' EmitDefaultValue false drops the element entirely when the value is Nothing instead of
        ''' sending a nil element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property UserName() As String
            Get
                Return Me.UserNameField
            End Get
            Set
                ' String setters compare references, not content. Setting UserName to a different
                ' String instance with the same text, such as one built by concatenation, still
                ' stores it and raises PropertyChanged. Only assigning the very same instance, or
                ' Nothing over Nothing, is skipped.
                If (Object.ReferenceEquals(Me.UserNameField, value) <> true) Then
                    Me.UserNameField = value
                    ' The property name is passed as a literal. Renaming the property means
                    ' changing this string too, or listeners will receive a name that no longer
                    ' matches any property.
                    Me.RaisePropertyChanged("UserName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' DataContractSerializer reads elements in Order sequence. An out-of-order optional
        ''' element is treated as unknown and goes to ExtensionData, and a missing required one
        ''' throws. The Order 1 to 25 sequence must therefore match the service's schema, and
        ''' inserting a member changes the positions of the members after it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property Password() As String
            Get
                Return Me.PasswordField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PasswordField, value) <> true) Then
                    Me.PasswordField = value
                    Me.RaisePropertyChanged("Password")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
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
        ''' IsRequired makes deserialization throw a SerializationException when the incoming
        ''' message lacks this element. Because EmitDefaultValue stays at True, the element is also
        ''' always written, even when it holds Date.MinValue.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=3)>  _
        Public Property RegisterDate() As Date
            Get
                Return Me.RegisterDateField
            End Get
            Set
                ' Date.Equals compares ticks only. Assigning a value with the same ticks but a
                ' different Kind, Utc instead of Local, counts as unchanged, so the field keeps
                ' its old Kind and no event fires.
                If (Me.RegisterDateField.Equals(value) <> true) Then
                    Me.RegisterDateField = value
                    Me.RaisePropertyChanged("RegisterDate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=4)>  _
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
        ''' Boolean flags are required like the dates. An unset flag is sent as False, and a
        ''' receiver cannot tell it apart from an explicit False.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=5)>  _
        Public Property IsApproved() As Boolean
            Get
                Return Me.IsApprovedField
            End Get
            Set
                If (Me.IsApprovedField.Equals(value) <> true) Then
                    Me.IsApprovedField = value
                    Me.RaisePropertyChanged("IsApproved")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=6)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=7)>  _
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
        ''' Integer IDs default to 0 and are always written because the member is required. A record
        ''' whose ID was never assigned therefore sends 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=8)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=9)>  _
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
        ''' From here through SAnswer, except Money at Order 21, every member follows the same
        ''' pattern as UserName: it is omitted when Nothing and compared by reference in its setter.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=10)>  _
        Public Property FullName() As String
            Get
                Return Me.FullNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FullNameField, value) <> true) Then
                    Me.FullNameField = value
                    Me.RaisePropertyChanged("FullName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=11)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=12)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=13)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=14)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=15)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=16)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=17)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=18)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=19)>  _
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
        ''' Stored as plain text with no parsing or format check. An empty string is not Nothing, so
        ''' it is still written as an element, unlike an unset value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=20)>  _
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
        ''' Money is required, so an unset value goes out as 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=21)>  _
        Public Property Money() As Decimal
            Get
                Return Me.MoneyField
            End Get
            Set
                ' Decimal.Equals ignores scale. With MoneyField at 5.0, assigning 5.00 counts as
                ' no change, so the field keeps 5.0 and no event is raised.
                If (Me.MoneyField.Equals(value) <> true) Then
                    Me.MoneyField = value
                    Me.RaisePropertyChanged("Money")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=22)>  _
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
        
        ''' <summary>
        ''' SAnswer at Order 23 is the last optional string in the record. The members after it,
        ''' CustomerID and BindNum, are required integers.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=23)>  _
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
        ''' CustomerID and BindNum also appear in GroupDetails under the same names. Each object
        ''' keeps its own copy, so changing a value on one does not affect the other.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=24)>  _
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
        ''' BindNum at Order 25 is the last element of a user record. A member added after it needs
        ''' Order 26 or higher to keep the existing layout.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=25)>  _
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
        ''' Raised only after a setter has stored the new value, so a handler that reads the
        ''' property sees the updated value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can report its own properties through the same event.
        ''' Callers pass the property name exactly as it is declared.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters also work on objects
            ' nobody listens to. Handlers run synchronously on the setter's thread. An exception
            ' from a handler propagates out of the property assignment, after the field has
            ' already changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries a set of decimal amounts, integer counts and two dates in a single contract. Every
    ''' member is a required value type, so every element is always written and a message lacking
    ''' any of them fails to deserialize. The class has no optional members.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReportDetails", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseServic"& _ 
        "e")>  _
    Public Class ReportDetails
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' None of these value fields is marked OptionalField, so formatter-based deserialization
        ''' rejects a stream that lacks any of them.
        ''' </summary>
        Private BalanceField As Decimal
        
        Private MonthlyFeeField As Decimal
        
        Private LicenseFeeField As Decimal
        
        Private TotalLicensesField As Integer
        
        Private TotalCostField As Decimal
        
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
        ''' The same round-trip buffer as in UserDetails, filled with any unrecognized elements of
        ''' an incoming ReportDetails message.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Balance and MonthlyFee have no Order, so they are written first and sorted by name
        ''' between themselves: Balance, then MonthlyFee. LicenseFee follows at Order 2. No member
        ''' uses Order 1; the serializer only uses Order values to compare members, so the gap does
        ''' not change the layout.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property Balance() As Decimal
            Get
                Return Me.BalanceField
            End Get
            Set
                If (Me.BalanceField.Equals(value) <> true) Then
                    Me.BalanceField = value
                    Me.RaisePropertyChanged("Balance")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Because unordered members are sorted by name, renaming this property could move its
        ''' element relative to Balance.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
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
        ''' Decimal setters here use the same scale-insensitive Equals as Money in UserDetails.
        ''' Assigning 10.00 over 10.0 leaves 10.0 in place and raises nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=2)>  _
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
        ''' Counts are stored as given. The setter accepts negative values and does not check them
        ''' against the cost figures.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=3)>  _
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
        
        ''' <summary>
        ''' TotalCost is a stored value, not one computed from LicenseFee and TotalLicenses. Nothing
        ''' in the class keeps these values consistent, so a caller that changes one must update the
        ''' others itself.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=4)>  _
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
        ''' The four Cost members at Order 5 to 8 pair by name with the four Count members at Order
        ''' 9 to 12. The class does not tie the members of each pair together.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=5)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=6)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=7)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=8)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=9)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=10)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=11)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=12)>  _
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
        ''' Date1 and Date2 are independent required dates. Nothing orders them, so Date1 may be
        ''' later than Date2. As with every Date setter here, equality is checked by ticks and
        ''' ignores Kind.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=13)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=14)>  _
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
        ''' Uses the same notification pattern as UserDetails: the helper below fires this event
        ''' after each assignment that changes a value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries one group record: two integer identifiers, an optional name, two optional strings, a
    ''' login flag, and the same CustomerID and BindNum pair as UserDetails. The required and
    ''' optional rules work as in the other classes: value types are always written and strings are
    ''' omitted when Nothing.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GroupDetails", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseServic"& _ 
        "e")>  _
    Public Class GroupDetails
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' GroupID and AdminID share their names with fields in UserDetails. The classes are
        ''' separate contracts, and the class holds no reference to any user object.
        ''' </summary>
        Private GroupIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GroupNameField As String
        
        Private AdminIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IP1Field As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IP2Field As String
        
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
        ''' GroupID and GroupName have no Order, so they are written first in name order. GroupID
        ''' comes before GroupName because "I" sorts ahead of "N" at the first differing character.
        ''' AdminID follows at Order 2.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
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
        ''' Omitted from the message when Nothing, in which case the receiving object's GroupName
        ''' stays Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=2)>  _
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
        ''' IP1 and IP2 are independent optional strings. Nothing checks their format or how they
        ''' relate to each other.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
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
        ''' A required Boolean, so an unset RequireLogin is sent as False.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=5)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=6)>  _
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
        ''' At Order 7, BindNum is the last element of a group record.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=7)>  _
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
        
        ''' <summary>
        ''' The same helper as in the other two classes. Each class raises its own event, and
        ''' handlers attached to one object see only that object's changes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Exposes List(Of Object) to the service as a collection contract. The list element is named
    ''' ArrayOfAnyType and each item is written as an element named anyType. Because items are typed
    ''' as Object, the serializer records each item's runtime type on its element, and it can read
    ''' back only types it knows. The class adds no members of its own to List(Of Object).
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="ArrayOfAnyType", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenL"& _ 
        "icenseService", ItemName:="anyType")>  _
    Public Class ArrayOfAnyType
        Inherits System.Collections.Generic.List(Of Object)
    End Class
End Namespace
