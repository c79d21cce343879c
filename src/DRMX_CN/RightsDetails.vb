' Holds one set of license-rights settings as a WCF data contract that DataContractSerializer
' reads and writes element by element. Elements follow the Order number on each property, with
' RightsID first because it carries no Order. Every setting lives in a private backing field
' behind a property. Each setter stores a new value only when it differs from the old one, then
' calls RaisePropertyChanged so bound listeners see the update. Elements the reader cannot match
' are kept in ExtensionData and written back out, so an instance can pass on data it does not
' itself model. The Serializable mark also lets formatter-based serializers copy the fields
' directly, bypassing the setters and their change checks.
Namespace DRMX_CN
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="RightsDetails", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService"),  _
     Serializable()>  _
    Partial Public Class RightsDetails
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' ExtensionDataObject only serves DataContractSerializer. NonSerialized keeps it out of
        ''' formatter-based serialization, so a formatter copy of this object loses any unmatched
        ''' elements that a contract read had kept, and comes back with this field as Nothing.
        ''' </summary>
        <System.NonSerialized()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Starts at 0 on a new instance. Because the matching data member is required, a received
        ''' message without a RightsID element fails to deserialize rather than leaving 0 here.
        ''' </summary>
        Private RightsIDField As Integer
        
        ''' <summary>
        ''' OptionalField lets a formatter-based read accept a stream that lacks this field, leaving
        ''' it Nothing instead of failing. Every String field below carries the same attribute,
        ''' while the Integer, Boolean, Date and Decimal fields have no such allowance.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RightsDescriptionField As String
        
        ''' <summary>
        ''' Boolean fields default to False on a new instance and are always written, False
        ''' included, since their data members are required. Nothing in this class links a flag to a
        ''' count, so AllowPlayOnPc and Playcount can be set independently.
        ''' </summary>
        Private AllowPlayOnPcField As Boolean
        
        Private PlaycountField As Integer
        
        ''' <summary>
        ''' Like AllowCopy and CopyCount further down, AllowBurnToCD and BurnToCDCount are separate
        ''' members. A count is kept and serialized even while its flag is False.
        ''' </summary>
        Private AllowBurnToCDField As Boolean
        
        Private BurnToCDCountField As Integer
        
        Private AllowBackupRestoreField As Boolean
        
        ''' <summary>
        ''' Date fields default to Date.MinValue on a new instance. The class performs no check that
        ''' BeginDate comes before ExpirationDate.
        ''' </summary>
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
        ''' Decimal keeps exact decimal digits. Price defaults to 0 and has no range check, so a
        ''' negative amount is stored as given.
        ''' </summary>
        Private PriceField As Decimal
        
        ''' <summary>
        ''' GracePeriod is a bare Integer with no unit recorded alongside it here.
        ''' </summary>
        Private GracePeriodField As Integer
        
        Private AllowCopyField As Boolean
        
        Private CopyCountField As Integer
        
        Private AllowPrintField As Boolean
        
        Private AllowClipBoardField As Boolean
        
        Private AllowDocField As Boolean
        
        Private EnableWatermarkField As Boolean
        
        ''' <summary>
        ''' WatermarkText and WatermarkArea are free strings with no format check. When Nothing,
        ''' they are left out of the XML entirely because their data members turn off
        ''' EmitDefaultValue.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private WatermarkTextField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private WatermarkAreaField As String
        
        Private RandomChangeAreaField As Boolean
        
        Private RandomFrequencyField As Integer
        
        ''' <summary>
        ''' FontSize accepts 0 and negative values, since no limit is applied in this class.
        ''' </summary>
        Private FontSizeField As Integer
        
        Private BlockScreen2Field As Boolean
        
        Private EnableWhitelistField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExpireTimeUnitField As String
        
        Private PreviewTimeField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PreviewTimeUnitField As String
        
        Private PreviewPageField As Integer
        
        ''' <summary>
        ''' These three are Integers with no range check. For example, 300 assigned to
        ''' WatermarkAlpha is stored and serialized as 300.
        ''' </summary>
        Private WatermarkPixelModeField As Integer
        
        Private WatermarkAlphaField As Integer
        
        Private WatermarkSpeedField As Integer
        
        ''' <summary>
        ''' Each property name doubles as its serialized element name and as the string passed to
        ''' RaisePropertyChanged. Renaming one of these snake_case members therefore changes the
        ''' wire contract and the notifications listeners receive.
        ''' </summary>
        Private require_admin_permissionField As Integer
        
        Private bind_1st_screenField As Integer
        
        Private enable_wm_3rdField As Integer
        
        Private wm_3rd_random_change_angleField As Integer
        
        Private wm_3rd_textalphaField As Integer
        
        Private wm_3rd_rowsField As Integer
        
        Private wm_3rd_columnsField As Integer
        
        Private wm_3rd_fixed_angleField As Integer
        
        Private wm_3rd_textsizeField As Integer
        
        Private wm_3rd_textcolorField As Integer
        
        Private wm_3rd_angle_change_intervalField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private wm_3rd_textField As String
        
        Private enable_moving_watermarkField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private moving_watermark_text_utf8_enField As String
        
        ''' <summary>
        ''' Each moving_watermark_ Integer is a required member, so it is always written, 0
        ''' included.
        ''' </summary>
        Private moving_watermark_speedField As Integer
        
        Private moving_watermark_textsizeField As Integer
        
        Private moving_watermark_textcolorField As Integer
        
        Private moving_watermark_textalphaField As Integer
        
        ''' <summary>
        ''' Raised only through RaisePropertyChanged, after a data-member setter has stored a
        ''' changed value. ExtensionData never raises it.
        ''' </summary>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' DataContractSerializer fills this with elements it could not match to a data member,
        ''' such as ones from a newer contract. It emits them again when this object is written, so
        ''' they survive a read-then-write round trip.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                ' The assignment is unconditional and raises no PropertyChanged, unlike the
                ' data-member setters.
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With no Order value, this member is written before all ordered ones. IsRequired makes a
        ''' missing RightsID element throw a SerializationException during reading instead of
        ''' leaving 0. EmitDefaultValue keeps its default, so 0 is still written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property RightsID() As Integer
            Get
                Return Me.RightsIDField
            End Get
            Set
                ' Integer.Equals compares by value, so assigning the current value is a no-op.
                ' Setting 5 when 5 is stored changes nothing and raises no event; setting 6 stores
                ' it and notifies with the name RightsID.
                If (Me.RightsIDField.Equals(value) <> true) Then
                    Me.RightsIDField = value
                    Me.RaisePropertyChanged("RightsID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This member is optional with EmitDefaultValue off. A Nothing description is omitted from
        ''' the XML, and a message lacking the element reads back as Nothing without error. Order 1
        ''' places it directly after RightsID.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=false, EmitDefaultValue:=false, Order:=1)>  _
        Public Property RightsDescription() As String
            Get
                Return Me.RightsDescriptionField
            End Get
            Set
                ' Strings are compared by reference, not content. Assigning a different String
                ' instance with the same text, such as one built at run time, counts as a change
                ' and raises PropertyChanged again. Assigning the very same instance, or Nothing
                ' over Nothing, raises nothing.
                If (Object.ReferenceEquals(Me.RightsDescriptionField, value) <> true) Then
                    Me.RightsDescriptionField = value
                    Me.RaisePropertyChanged("RightsDescription")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order runs from 1 to 57 without gaps, and the reader matches elements in that order. An
        ''' element arriving out of place is treated as unmatched, and if it belongs to a required
        ''' member the read fails. New members need numbers agreed on by both ends of the contract.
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
        ''' Playcount has no lower bound here, so negative counts pass through unchanged. Only the
        ''' equality check in the setter decides whether listeners hear about a change.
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
        ''' This required Date member is written even when it still holds Date.MinValue, because
        ''' required members are always emitted.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=7)>  _
        Public Property BeginDate() As Date
            Get
                Return Me.BeginDateField
            End Get
            Set
                ' DateTime.Equals compares ticks only and ignores Kind. Assigning a Utc value with
                ' the same ticks as a stored Local value counts as no change, so the old value and
                ' its Kind stay and no event is raised.
                If (Me.BeginDateField.Equals(value) <> true) Then
                    Me.BeginDateField = value
                    Me.RaisePropertyChanged("BeginDate")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' ExpirationDate uses the same comparison rule as BeginDate. The class does not combine it
        ''' with ExpirationAfterFirstUse or ExpirationOnStore, which are stored as plain Integers.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=8)>  _
        Public Property ExpirationDate() As Date
            Get
                Return Me.ExpirationDateField
            End Get
            Set
                If (Me.ExpirationDateField.Equals(value) <> true) Then
                    Me.ExpirationDateField = value
                    Me.RaisePropertyChanged("ExpirationDate")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' ExpirationAfterFirstUse defaults to 0 and, like every Integer member here, is written
        ''' even when 0 because it is required.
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
        
        ''' <summary>
        ''' PMRights is stored as a single opaque Integer, with no bit or range checks in this
        ''' class.
        ''' </summary>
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
        ''' Decimal values are serialized in xs:decimal form, so a fractional amount such as 9.99
        ''' travels without binary rounding.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=18)>  _
        Public Property Price() As Decimal
            Get
                Return Me.PriceField
            End Get
            Set
                ' Decimal.Equals compares numeric value, not scale. With 1.0 stored, assigning
                ' 1.00 is seen as equal, so the stored value keeps its single decimal place and no
                ' event fires.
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
        
        ''' <summary>
        ''' EnableWatermark is a Boolean, while enable_wm_3rd and enable_moving_watermark below are
        ''' Integers. The three switches therefore serialize differently: true/false versus numbers.
        ''' </summary>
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
        ''' A Nothing value is omitted on write, while any non-Nothing string is written as an
        ''' element. A message missing this element leaves the property Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=false, EmitDefaultValue:=false, Order:=26)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=false, EmitDefaultValue:=false, Order:=27)>  _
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
        
        ''' <summary>
        ''' This is a required Boolean, so a message from a sender that lacks this element is
        ''' rejected during reading. The same holds for every required member here, which is why
        ''' adding a required member affects older senders.
        ''' </summary>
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
        ''' ExpireTimeUnit is free text with no check against a fixed list. Nothing here ties it to
        ''' the date or Integer expiry members.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=false, EmitDefaultValue:=false, Order:=33)>  _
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
        
        ''' <summary>
        ''' PreviewTime pairs by name with PreviewTimeUnit, but each is set and notified on its own.
        ''' Changing both raises two separate PropertyChanged events, in the order the setters are
        ''' called.
        ''' </summary>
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
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=false, EmitDefaultValue:=false, Order:=35)>  _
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
        ''' Although these snake_case members hold Integers rather than Booleans, each is compared
        ''' and notified like the other value members. Any Integer is stored, not just 0 and 1.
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
        ''' enable_wm_3rd and the wm_3rd_ members that follow (Orders 42 to 51) are separate fields.
        ''' None of their setters looks at enable_wm_3rd before storing a value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=42)>  _
        Public Property enable_wm_3rd() As Integer
            Get
                Return Me.enable_wm_3rdField
            End Get
            Set
                If (Me.enable_wm_3rdField.Equals(value) <> true) Then
                    Me.enable_wm_3rdField = value
                    Me.RaisePropertyChanged("enable_wm_3rd")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=43)>  _
        Public Property wm_3rd_random_change_angle() As Integer
            Get
                Return Me.wm_3rd_random_change_angleField
            End Get
            Set
                If (Me.wm_3rd_random_change_angleField.Equals(value) <> true) Then
                    Me.wm_3rd_random_change_angleField = value
                    Me.RaisePropertyChanged("wm_3rd_random_change_angle")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=44)>  _
        Public Property wm_3rd_textalpha() As Integer
            Get
                Return Me.wm_3rd_textalphaField
            End Get
            Set
                If (Me.wm_3rd_textalphaField.Equals(value) <> true) Then
                    Me.wm_3rd_textalphaField = value
                    Me.RaisePropertyChanged("wm_3rd_textalpha")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' wm_3rd_rows and wm_3rd_columns accept 0 and negative values unchanged; no layout
        ''' arithmetic is done in this class.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=45)>  _
        Public Property wm_3rd_rows() As Integer
            Get
                Return Me.wm_3rd_rowsField
            End Get
            Set
                If (Me.wm_3rd_rowsField.Equals(value) <> true) Then
                    Me.wm_3rd_rowsField = value
                    Me.RaisePropertyChanged("wm_3rd_rows")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=46)>  _
        Public Property wm_3rd_columns() As Integer
            Get
                Return Me.wm_3rd_columnsField
            End Get
            Set
                If (Me.wm_3rd_columnsField.Equals(value) <> true) Then
                    Me.wm_3rd_columnsField = value
                    Me.RaisePropertyChanged("wm_3rd_columns")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=47)>  _
        Public Property wm_3rd_fixed_angle() As Integer
            Get
                Return Me.wm_3rd_fixed_angleField
            End Get
            Set
                If (Me.wm_3rd_fixed_angleField.Equals(value) <> true) Then
                    Me.wm_3rd_fixed_angleField = value
                    Me.RaisePropertyChanged("wm_3rd_fixed_angle")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=48)>  _
        Public Property wm_3rd_textsize() As Integer
            Get
                Return Me.wm_3rd_textsizeField
            End Get
            Set
                If (Me.wm_3rd_textsizeField.Equals(value) <> true) Then
                    Me.wm_3rd_textsizeField = value
                    Me.RaisePropertyChanged("wm_3rd_textsize")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The text colour is held as one Integer; this class does not split it into channels or
        ''' validate it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=49)>  _
        Public Property wm_3rd_textcolor() As Integer
            Get
                Return Me.wm_3rd_textcolorField
            End Get
            Set
                If (Me.wm_3rd_textcolorField.Equals(value) <> true) Then
                    Me.wm_3rd_textcolorField = value
                    Me.RaisePropertyChanged("wm_3rd_textcolor")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=50)>  _
        Public Property wm_3rd_angle_change_interval() As Integer
            Get
                Return Me.wm_3rd_angle_change_intervalField
            End Get
            Set
                If (Me.wm_3rd_angle_change_intervalField.Equals(value) <> true) Then
                    Me.wm_3rd_angle_change_intervalField = value
                    Me.RaisePropertyChanged("wm_3rd_angle_change_interval")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last wm_3rd_ member and the only String in that group, so it alone can be
        ''' omitted from the XML when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=false, EmitDefaultValue:=false, Order:=51)>  _
        Public Property wm_3rd_text() As String
            Get
                Return Me.wm_3rd_textField
            End Get
            Set
                If (Object.ReferenceEquals(Me.wm_3rd_textField, value) <> true) Then
                    Me.wm_3rd_textField = value
                    Me.RaisePropertyChanged("wm_3rd_text")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This member opens the final group, Orders 52 to 57. As elsewhere, none of that group's
        ''' setters consults it before storing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=52)>  _
        Public Property enable_moving_watermark() As Integer
            Get
                Return Me.enable_moving_watermarkField
            End Get
            Set
                If (Me.enable_moving_watermarkField.Equals(value) <> true) Then
                    Me.enable_moving_watermarkField = value
                    Me.RaisePropertyChanged("enable_moving_watermark")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Held as an ordinary .NET String. The class performs no encoding conversion, and the XML
        ''' writer decides the bytes on the wire.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=false, EmitDefaultValue:=false, Order:=53)>  _
        Public Property moving_watermark_text_utf8_en() As String
            Get
                Return Me.moving_watermark_text_utf8_enField
            End Get
            Set
                If (Object.ReferenceEquals(Me.moving_watermark_text_utf8_enField, value) <> true) Then
                    Me.moving_watermark_text_utf8_enField = value
                    Me.RaisePropertyChanged("moving_watermark_text_utf8_en")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=54)>  _
        Public Property moving_watermark_speed() As Integer
            Get
                Return Me.moving_watermark_speedField
            End Get
            Set
                If (Me.moving_watermark_speedField.Equals(value) <> true) Then
                    Me.moving_watermark_speedField = value
                    Me.RaisePropertyChanged("moving_watermark_speed")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=55)>  _
        Public Property moving_watermark_textsize() As Integer
            Get
                Return Me.moving_watermark_textsizeField
            End Get
            Set
                If (Me.moving_watermark_textsizeField.Equals(value) <> true) Then
                    Me.moving_watermark_textsizeField = value
                    Me.RaisePropertyChanged("moving_watermark_textsize")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=56)>  _
        Public Property moving_watermark_textcolor() As Integer
            Get
                Return Me.moving_watermark_textcolorField
            End Get
            Set
                If (Me.moving_watermark_textcolorField.Equals(value) <> true) Then
                    Me.moving_watermark_textcolorField = value
                    Me.RaisePropertyChanged("moving_watermark_textcolor")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last data member, at Order 57. Like the other alpha members, it takes any
        ''' Integer with no clamping to a range.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=57)>  _
        Public Property moving_watermark_textalpha() As Integer
            Get
                Return Me.moving_watermark_textalphaField
            End Get
            Set
                If (Me.moving_watermark_textalphaField.Equals(value) <> true) Then
                    Me.moving_watermark_textalphaField = value
                    Me.RaisePropertyChanged("moving_watermark_textalpha")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Protected, so a derived class can raise the event for its own members. The name passed
        ''' in is not checked against the real property names and reaches listeners exactly as
        ''' given.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, as on an object
            ' DataContractSerializer is still building, so setters called during reading notify
            ' nobody. Handlers run synchronously on the setter's thread, before the setter
            ' returns.
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
