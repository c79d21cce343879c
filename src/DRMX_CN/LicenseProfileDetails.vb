' Holds one license profile record as a data contract exchanged with a service, with change
' notification for bound UI. Each property setter stores a new value in its backing field and,
' only when it counts as different, calls RaisePropertyChanged, which fires PropertyChanged with
' that property's name. XML members the serializer does not recognize are kept in ExtensionData so
' they survive being read and written back.
Option Strict On
Option Explicit On


Namespace DRMX_CN
    
    ''' <summary>
    ''' Both DataContract and Serializable apply, so the data contract serializer works through the
    ''' DataMember properties while formatters driven by Serializable read and write the private
    ''' fields directly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="LicenseProfileDetails", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenL"& _ 
        "icenseService"),  _
     System.SerializableAttribute()>  _
    Public Class LicenseProfileDetails
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Excluded from field-based serialization; it only carries unrecognized elements for the
        ''' data contract serializer.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets field-based deserialization accept a stream lacking this field,
        ''' leaving it Nothing.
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
        ''' Unlike the string fields, this one is not marked optional, in line with CreateDate being
        ''' a required member.
        ''' </summary>
        Private CreateDateField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private YourSeedIDField As String
        
        ''' <summary>
        ''' Browsable(False) hides this property from designer property grids.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' EmitDefaultValue false omits the element when the value is Nothing. Having no Order,
        ''' this member and LicenseProfileName are written before the ordered members, sorted
        ''' alphabetically.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property LicenseProfileID() As String
            Get
                Return Me.LicenseProfileIDField
            End Get
            Set
                ' Comparison is by reference, so a different string instance with the same text
                ' still counts as a change and raises the event, while assigning the same instance
                ' raises nothing.
                If (Object.ReferenceEquals(Me.LicenseProfileIDField, value) <> true) Then
                    Me.LicenseProfileIDField = value
                    Me.RaisePropertyChanged("LicenseProfileID")
                End If
            End Set
        End Property
        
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
        ''' Orders 2 through 5 fix the element sequence of the remaining members, which follow the
        ''' two unordered ones.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, [Order]:=2)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, [Order]:=3)>  _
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
        ''' IsRequired makes deserialization fail when this element is absent. Without
        ''' EmitDefaultValue false, the date is written even when it holds its default value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, [Order]:=4)>  _
        Public Property CreateDate() As Date
            Get
                Return Me.CreateDateField
            End Get
            Set
                ' Dates are compared by value, so assigning an equal date raises no event.
                If (Me.CreateDateField.Equals(value) <> true) Then
                    Me.CreateDateField = value
                    Me.RaisePropertyChanged("CreateDate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, [Order]:=5)>  _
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' With no handler attached RaiseEvent does nothing, so setters can call this without
            ' checking for subscribers.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
