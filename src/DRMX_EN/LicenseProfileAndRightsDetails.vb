' Defines two data contracts for exchanging license information with a service. One describes a
' license profile: identifiers, a key, an individualization value, a creation date and a seed. The
' other describes a rights set, covering playback, burning, transfer, copying, printing,
' watermark, preview and clock-rollback settings. Each class stores its values in private backing
' fields and exposes them through properties marked as data members. Setters raise PropertyChanged
' only when the incoming value differs from the stored one. Both classes implement
' IExtensibleDataObject, so elements they do not recognize survive a receive-and-resend round trip
' through ExtensionData. The two classes share no state.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.ServiceModel

Namespace DRMX_EN
    
    ''' <summary>
    ''' The contract name and namespace given here are what the data contract serializer matches
    ''' against incoming and outgoing messages. Changing either stops this type from binding to the
    ''' service's messages. Serializable, together with the OptionalField and NonSerialized markers
    ''' on the fields, governs formatter-based serialization. The data contract path uses only the
    ''' DataMember attributes on the properties. DebuggerStepThrough makes the debugger step over
    ''' these accessors instead of into them.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="LicenseProfileDetails", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenL"& _ 
        "icenseService")>  _
    Public Class LicenseProfileDetails
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds elements from a received message that match no data member, so they can be written
        ''' back out unchanged. NonSerialized keeps formatter-based serialization from writing this
        ''' field; only the data contract path fills and uses it.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets a formatter stream that lacks this field still deserialize, leaving
        ''' the field Nothing. The string fields of this class carry the marker; the Date field
        ''' below does not.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LicenseProfileIDField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LicenseProfileNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KeyIDField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IndividualizationField As String
        
        ''' <summary>
        ''' Has no OptionalField marker, in line with its data member being required. Until it is
        ''' assigned it holds the default Date value, and that value is still sent because
        ''' value-type members here are always emitted.
        ''' </summary>
        Private CreateDateField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private YourSeedIDField As String
        
        ''' <summary>
        ''' The serializer reads and writes this property directly. Copying it onto another instance
        ''' makes that instance re-emit the same unknown elements, and setting it to Nothing
        ''' discards them. EditorBrowsable Advanced only hides the member from default code
        ''' completion; it does not restrict access.
        ''' </summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The data member takes the property's own name because no Name is given, so renaming this
        ''' property changes the element name on the wire. With EmitDefaultValue false, a Nothing
        ''' value is omitted from the output rather than written as a nil element. Members without
        ''' an Order are written first, in alphabetical order, which puts this member ahead of
        ''' LicenseProfileName.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property LicenseProfileID() As String
            Get
                Return Me.LicenseProfileIDField
            End Get
            Set
                ' The comparison is by reference, not by text. A distinct String instance with
                ' identical characters counts as a change, so the field is replaced and the event
                ' fires. For example, a value built at runtime as "A" & "1" assigned over an
                ' existing "A1" still raises PropertyChanged. Assigning Nothing over Nothing does
                ' not.
                If (Object.ReferenceEquals(Me.LicenseProfileIDField, value) <> true) Then
                    Me.LicenseProfileIDField = value
                    Me.RaisePropertyChanged("LicenseProfileID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Has no Order, like LicenseProfileID, so it is written second among the unordered members
        ''' by alphabetical position. When Nothing, it is left out of the output.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property LicenseProfileName() As String
            Get
                Return Me.LicenseProfileNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.LicenseProfileNameField, value) <> true) Then
                    Me.LicenseProfileNameField = value
                    Me.RaisePropertyChanged("LicenseProfileName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Ordered members follow the unordered ones in ascending Order. This class therefore
        ''' writes its members as LicenseProfileID, LicenseProfileName, then Orders 2 through 5.
        ''' Having no Order 0 or 1 does not change the sequence.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property KeyID() As String
            Get
                Return Me.KeyIDField
            End Get
            Set
                If (Object.ReferenceEquals(Me.KeyIDField, value) <> true) Then
                    Me.KeyIDField = value
                    Me.RaisePropertyChanged("KeyID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Stored exactly as given, with no format or length check. As with the other string
        ''' members, a change is detected by reference identity, not by text.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Property Individualization() As String
            Get
                Return Me.IndividualizationField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IndividualizationField, value) <> true) Then
                    Me.IndividualizationField = value
                    Me.RaisePropertyChanged("Individualization")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' IsRequired makes deserialization fail when an incoming message lacks this element,
        ''' instead of silently leaving the default Date value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=4)>  _
        Public Property CreateDate() As Date
            Get
                Return Me.CreateDateField
            End Get
            Set
                ' Date.Equals compares ticks only, so two values with the same ticks but different
                ' Kind count as equal. Assigning a UTC-kind value over a local-kind value with
                ' identical ticks keeps the old Kind and raises no event.
                If (Me.CreateDateField.Equals(value) <> true) Then
                    Me.CreateDateField = value
                    Me.RaisePropertyChanged("CreateDate")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Last member written for this contract, at Order 5. Nothing is omitted from the output,
        ''' while an empty string is written as an empty element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public Property YourSeedID() As String
            Get
                Return Me.YourSeedIDField
            End Get
            Set
                If (Object.ReferenceEquals(Me.YourSeedIDField, value) <> true) Then
                    Me.YourSeedIDField = value
                    Me.RaisePropertyChanged("YourSeedID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers run synchronously inside the setter that triggered them, on the caller's
        ''' thread. Because the field is assigned before the event is raised, handlers read the new
        ''' value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so setters can call this
        ''' unconditionally. The name passed must match the property's name exactly for listeners
        ''' that filter by name. Being Protected, it is also callable from a derived class.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Follows the same storage and notification pattern as LicenseProfileDetails but for a rights
    ''' set. All Boolean, Integer, Decimal and Date members are required. The string members are
    ''' optional and omitted when Nothing.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="RightsDetails", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class RightsDetails
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' The value-type fields from here down carry no OptionalField marker. Only the string
        ''' fields are declared optional for formatter-based streams.
        ''' </summary>
        Private RightsIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RightsDescriptionField As String
        
        ''' <summary>
        ''' Like every field here, it is stored as given, and no setter checks its value against any
        ''' other field.
        ''' </summary>
        Private AllowPlayOnPcField As Boolean
        
        Private PlaycountField As Integer
        
        Private AllowBurnToCDField As Boolean
        
        Private BurnToCDCountField As Integer
        
        Private AllowBackupRestoreField As Boolean
        
        Private BeginDateField As Date
        
        Private ExpirationDateField As Date
        
        Private ExpirationAfterFirstUseField As Integer
        
        Private ExpirationOnStoreField As Integer
        
        Private DeleteOnClockRollBackField As Boolean
        
        Private DisableOnClockRollBackField As Boolean
        
        Private AllowTransferToNonSDMIField As Boolean
        
        Private AllowTransferToSDMIField As Boolean
        
        Private TransferCountField As Integer
        
        Private PMRightsField As Integer
        
        Private PMExpirationDateField As Date
        
        ''' <summary>
        ''' Decimal keeps its scale along with its value, which matters for how the Price setter
        ''' detects changes.
        ''' </summary>
        Private PriceField As Decimal
        
        Private GracePeriodField As Integer
        
        Private AllowCopyField As Boolean
        
        Private CopyCountField As Integer
        
        Private AllowPrintField As Boolean
        
        Private AllowClipBoardField As Boolean
        
        Private AllowDocField As Boolean
        
        Private EnableWatermarkField As Boolean
        
        ''' <summary>
        ''' String fields such as this one default to Nothing and are the members left out of the
        ''' data contract output when unset.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private WatermarkTextField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private WatermarkAreaField As String
        
        Private RandomChangeAreaField As Boolean
        
        Private RandomFrequencyField As Integer
        
        Private FontSizeField As Integer
        
        Private BlockScreen2Field As Boolean
        
        Private EnableWhitelistField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExpireTimeUnitField As String
        
        Private PreviewTimeField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PreviewTimeUnitField As String
        
        Private PreviewPageField As Integer
        
        Private WatermarkPixelModeField As Integer
        
        Private WatermarkAlphaField As Integer
        
        Private WatermarkSpeedField As Integer
        
        ''' <summary>
        ''' The field names below keep the underscores used in their property names, which are also
        ''' their element names on the wire.
        ''' </summary>
        Private require_admin_permissionField As Integer
        
        Private bind_1st_screenField As Integer
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required and without an Order, so it is the first member written and must be present in
        ''' any incoming message.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property RightsID() As Integer
            Get
                Return Me.RightsIDField
            End Get
            Set
                ' Integer.Equals compares by value, so assigning the same number again neither
                ' rewrites the field nor raises PropertyChanged. The same holds for every Integer
                ' and Boolean setter in this class.
                If (Me.RightsIDField.Equals(value) <> true) Then
                    Me.RightsIDField = value
                    Me.RaisePropertyChanged("RightsID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places it directly after RightsID. From here on, members follow their Order
        ''' values 1 through 41 in sequence.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property RightsDescription() As String
            Get
                Return Me.RightsDescriptionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.RightsDescriptionField, value) <> true) Then
                    Me.RightsDescriptionField = value
                    Me.RaisePropertyChanged("RightsDescription")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Because it is required, a message missing this element fails deserialization rather than
        ''' defaulting to False. A Boolean is always emitted, so a False value still appears in the
        ''' output.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=2)>  _
        Public Property AllowPlayOnPc() As Boolean
            Get
                Return Me.AllowPlayOnPcField
            End Get
            Set
                If (Me.AllowPlayOnPcField.Equals(value) <> true) Then
                    Me.AllowPlayOnPcField = value
                    Me.RaisePropertyChanged("AllowPlayOnPc")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Any Integer is accepted, including zero and negative values. What a particular number
        ''' means is left to the code that reads it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=3)>  _
        Public Property Playcount() As Integer
            Get
                Return Me.PlaycountField
            End Get
            Set
                If (Me.PlaycountField.Equals(value) <> true) Then
                    Me.PlaycountField = value
                    Me.RaisePropertyChanged("Playcount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=4)>  _
        Public Property AllowBurnToCD() As Boolean
            Get
                Return Me.AllowBurnToCDField
            End Get
            Set
                If (Me.AllowBurnToCDField.Equals(value) <> true) Then
                    Me.AllowBurnToCDField = value
                    Me.RaisePropertyChanged("AllowBurnToCD")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=5)>  _
        Public Property BurnToCDCount() As Integer
            Get
                Return Me.BurnToCDCountField
            End Get
            Set
                If (Me.BurnToCDCountField.Equals(value) <> true) Then
                    Me.BurnToCDCountField = value
                    Me.RaisePropertyChanged("BurnToCDCount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=6)>  _
        Public Property AllowBackupRestore() As Boolean
            Get
                Return Me.AllowBackupRestoreField
            End Get
            Set
                If (Me.AllowBackupRestoreField.Equals(value) <> true) Then
                    Me.AllowBackupRestoreField = value
                    Me.RaisePropertyChanged("AllowBackupRestore")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' BeginDate and ExpirationDate are set independently, and nothing here enforces an order
        ''' between them. A begin date later than the expiration date is stored as given.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=7)>  _
        Public Property BeginDate() As Date
            Get
                Return Me.BeginDateField
            End Get
            Set
                If (Me.BeginDateField.Equals(value) <> true) Then
                    Me.BeginDateField = value
                    Me.RaisePropertyChanged("BeginDate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=8)>  _
        Public Property ExpirationDate() As Date
            Get
                Return Me.ExpirationDateField
            End Get
            Set
                ' As with CreateDate, equality is by ticks, so a value differing only in Kind is
                ' treated as unchanged.
                If (Me.ExpirationDateField.Equals(value) <> true) Then
                    Me.ExpirationDateField = value
                    Me.RaisePropertyChanged("ExpirationDate")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as a plain Integer with no unit attached in this class.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=9)>  _
        Public Property ExpirationAfterFirstUse() As Integer
            Get
                Return Me.ExpirationAfterFirstUseField
            End Get
            Set
                If (Me.ExpirationAfterFirstUseField.Equals(value) <> true) Then
                    Me.ExpirationAfterFirstUseField = value
                    Me.RaisePropertyChanged("ExpirationAfterFirstUse")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=10)>  _
        Public Property ExpirationOnStore() As Integer
            Get
                Return Me.ExpirationOnStoreField
            End Get
            Set
                If (Me.ExpirationOnStoreField.Equals(value) <> true) Then
                    Me.ExpirationOnStoreField = value
                    Me.RaisePropertyChanged("ExpirationOnStore")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=11)>  _
        Public Property DeleteOnClockRollBack() As Boolean
            Get
                Return Me.DeleteOnClockRollBackField
            End Get
            Set
                If (Me.DeleteOnClockRollBackField.Equals(value) <> true) Then
                    Me.DeleteOnClockRollBackField = value
                    Me.RaisePropertyChanged("DeleteOnClockRollBack")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=12)>  _
        Public Property DisableOnClockRollBack() As Boolean
            Get
                Return Me.DisableOnClockRollBackField
            End Get
            Set
                If (Me.DisableOnClockRollBackField.Equals(value) <> true) Then
                    Me.DisableOnClockRollBackField = value
                    Me.RaisePropertyChanged("DisableOnClockRollBack")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=13)>  _
        Public Property AllowTransferToNonSDMI() As Boolean
            Get
                Return Me.AllowTransferToNonSDMIField
            End Get
            Set
                If (Me.AllowTransferToNonSDMIField.Equals(value) <> true) Then
                    Me.AllowTransferToNonSDMIField = value
                    Me.RaisePropertyChanged("AllowTransferToNonSDMI")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=14)>  _
        Public Property AllowTransferToSDMI() As Boolean
            Get
                Return Me.AllowTransferToSDMIField
            End Get
            Set
                If (Me.AllowTransferToSDMIField.Equals(value) <> true) Then
                    Me.AllowTransferToSDMIField = value
                    Me.RaisePropertyChanged("AllowTransferToSDMI")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Accepted without range checks, like the other count properties here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=15)>  _
        Public Property TransferCount() As Integer
            Get
                Return Me.TransferCountField
            End Get
            Set
                If (Me.TransferCountField.Equals(value) <> true) Then
                    Me.TransferCountField = value
                    Me.RaisePropertyChanged("TransferCount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=16)>  _
        Public Property PMRights() As Integer
            Get
                Return Me.PMRightsField
            End Get
            Set
                If (Me.PMRightsField.Equals(value) <> true) Then
                    Me.PMRightsField = value
                    Me.RaisePropertyChanged("PMRights")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' A required Date, so it is always written, even when it still holds the default Date
        ''' value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=17)>  _
        Public Property PMExpirationDate() As Date
            Get
                Return Me.PMExpirationDateField
            End Get
            Set
                If (Me.PMExpirationDateField.Equals(value) <> true) Then
                    Me.PMExpirationDateField = value
                    Me.RaisePropertyChanged("PMExpirationDate")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The only Decimal member, and it is required like the other value-type members.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=18)>  _
        Public Property Price() As Decimal
            Get
                Return Me.PriceField
            End Get
            Set
                ' Decimal.Equals compares numeric value and ignores scale. With 5.0 stored,
                ' assigning 5.00 counts as equal: the field keeps 5.0, no event fires, and the
                ' serialized text keeps the old scale.
                If (Me.PriceField.Equals(value) <> true) Then
                    Me.PriceField = value
                    Me.RaisePropertyChanged("Price")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=19)>  _
        Public Property GracePeriod() As Integer
            Get
                Return Me.GracePeriodField
            End Get
            Set
                If (Me.GracePeriodField.Equals(value) <> true) Then
                    Me.GracePeriodField = value
                    Me.RaisePropertyChanged("GracePeriod")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=20)>  _
        Public Property AllowCopy() As Boolean
            Get
                Return Me.AllowCopyField
            End Get
            Set
                If (Me.AllowCopyField.Equals(value) <> true) Then
                    Me.AllowCopyField = value
                    Me.RaisePropertyChanged("AllowCopy")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=21)>  _
        Public Property CopyCount() As Integer
            Get
                Return Me.CopyCountField
            End Get
            Set
                If (Me.CopyCountField.Equals(value) <> true) Then
                    Me.CopyCountField = value
                    Me.RaisePropertyChanged("CopyCount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=22)>  _
        Public Property AllowPrint() As Boolean
            Get
                Return Me.AllowPrintField
            End Get
            Set
                If (Me.AllowPrintField.Equals(value) <> true) Then
                    Me.AllowPrintField = value
                    Me.RaisePropertyChanged("AllowPrint")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=23)>  _
        Public Property AllowClipBoard() As Boolean
            Get
                Return Me.AllowClipBoardField
            End Get
            Set
                If (Me.AllowClipBoardField.Equals(value) <> true) Then
                    Me.AllowClipBoardField = value
                    Me.RaisePropertyChanged("AllowClipBoard")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=24)>  _
        Public Property AllowDoc() As Boolean
            Get
                Return Me.AllowDocField
            End Get
            Set
                If (Me.AllowDocField.Equals(value) <> true) Then
                    Me.AllowDocField = value
                    Me.RaisePropertyChanged("AllowDoc")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=25)>  _
        Public Property EnableWatermark() As Boolean
            Get
                Return Me.EnableWatermarkField
            End Get
            Set
                If (Me.EnableWatermarkField.Equals(value) <> true) Then
                    Me.EnableWatermarkField = value
                    Me.RaisePropertyChanged("EnableWatermark")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' With EmitDefaultValue false, Nothing is omitted from the output. An empty string differs
        ''' from Nothing and is written as an empty element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=26)>  _
        Public Property WatermarkText() As String
            Get
                Return Me.WatermarkTextField
            End Get
            Set
                If (Object.ReferenceEquals(Me.WatermarkTextField, value) <> true) Then
                    Me.WatermarkTextField = value
                    Me.RaisePropertyChanged("WatermarkText")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as free text with no parsing here. A change is detected by reference, so a fresh
        ''' but equal string still raises the event.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=27)>  _
        Public Property WatermarkArea() As String
            Get
                Return Me.WatermarkAreaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.WatermarkAreaField, value) <> true) Then
                    Me.WatermarkAreaField = value
                    Me.RaisePropertyChanged("WatermarkArea")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=28)>  _
        Public Property RandomChangeArea() As Boolean
            Get
                Return Me.RandomChangeAreaField
            End Get
            Set
                If (Me.RandomChangeAreaField.Equals(value) <> true) Then
                    Me.RandomChangeAreaField = value
                    Me.RaisePropertyChanged("RandomChangeArea")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=29)>  _
        Public Property RandomFrequency() As Integer
            Get
                Return Me.RandomFrequencyField
            End Get
            Set
                If (Me.RandomFrequencyField.Equals(value) <> true) Then
                    Me.RandomFrequencyField = value
                    Me.RaisePropertyChanged("RandomFrequency")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=30)>  _
        Public Property FontSize() As Integer
            Get
                Return Me.FontSizeField
            End Get
            Set
                If (Me.FontSizeField.Equals(value) <> true) Then
                    Me.FontSizeField = value
                    Me.RaisePropertyChanged("FontSize")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The name is kept exactly as written, and it also serves as the wire element name.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=31)>  _
        Public Property BlockScreen2() As Boolean
            Get
                Return Me.BlockScreen2Field
            End Get
            Set
                If (Me.BlockScreen2Field.Equals(value) <> true) Then
                    Me.BlockScreen2Field = value
                    Me.RaisePropertyChanged("BlockScreen2")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=32)>  _
        Public Property EnableWhitelist() As Boolean
            Get
                Return Me.EnableWhitelistField
            End Get
            Set
                If (Me.EnableWhitelistField.Equals(value) <> true) Then
                    Me.EnableWhitelistField = value
                    Me.RaisePropertyChanged("EnableWhitelist")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' An optional string placed among required value-type members. Its absence from a message
        ''' is allowed, and its Order of 33 keeps its position fixed.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=33)>  _
        Public Property ExpireTimeUnit() As String
            Get
                Return Me.ExpireTimeUnitField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ExpireTimeUnitField, value) <> true) Then
                    Me.ExpireTimeUnitField = value
                    Me.RaisePropertyChanged("ExpireTimeUnit")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=34)>  _
        Public Property PreviewTime() As Integer
            Get
                Return Me.PreviewTimeField
            End Get
            Set
                If (Me.PreviewTimeField.Equals(value) <> true) Then
                    Me.PreviewTimeField = value
                    Me.RaisePropertyChanged("PreviewTime")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Omitted from the output when Nothing. PreviewTime, at Order 34, is written just before
        ''' it and is required regardless.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=35)>  _
        Public Property PreviewTimeUnit() As String
            Get
                Return Me.PreviewTimeUnitField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PreviewTimeUnitField, value) <> true) Then
                    Me.PreviewTimeUnitField = value
                    Me.RaisePropertyChanged("PreviewTimeUnit")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=36)>  _
        Public Property PreviewPage() As Integer
            Get
                Return Me.PreviewPageField
            End Get
            Set
                If (Me.PreviewPageField.Equals(value) <> true) Then
                    Me.PreviewPageField = value
                    Me.RaisePropertyChanged("PreviewPage")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=37)>  _
        Public Property WatermarkPixelMode() As Integer
            Get
                Return Me.WatermarkPixelModeField
            End Get
            Set
                If (Me.WatermarkPixelModeField.Equals(value) <> true) Then
                    Me.WatermarkPixelModeField = value
                    Me.RaisePropertyChanged("WatermarkPixelMode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=38)>  _
        Public Property WatermarkAlpha() As Integer
            Get
                Return Me.WatermarkAlphaField
            End Get
            Set
                If (Me.WatermarkAlphaField.Equals(value) <> true) Then
                    Me.WatermarkAlphaField = value
                    Me.RaisePropertyChanged("WatermarkAlpha")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=39)>  _
        Public Property WatermarkSpeed() As Integer
            Get
                Return Me.WatermarkSpeedField
            End Get
            Set
                If (Me.WatermarkSpeedField.Equals(value) <> true) Then
                    Me.WatermarkSpeedField = value
                    Me.RaisePropertyChanged("WatermarkSpeed")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This member and the next use names with underscores. Since no DataMember Name is given,
        ''' those names are the element names the service expects, so they must not be renamed.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=40)>  _
        Public Property require_admin_permission() As Integer
            Get
                Return Me.require_admin_permissionField
            End Get
            Set
                If (Me.require_admin_permissionField.Equals(value) <> true) Then
                    Me.require_admin_permissionField = value
                    Me.RaisePropertyChanged("require_admin_permission")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Highest Order in this contract, so it is the last member written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=41)>  _
        Public Property bind_1st_screen() As Integer
            Get
                Return Me.bind_1st_screenField
            End Get
            Set
                If (Me.bind_1st_screenField.Equals(value) <> true) Then
                    Me.bind_1st_screenField = value
                    Me.RaisePropertyChanged("bind_1st_screen")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This is a separate event from the one in LicenseProfileDetails. Subscribers to one
        ''' instance receive only that instance's changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Uses the same raise-if-subscribed behavior as the profile class. Each setter passes its
        ''' own property name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
