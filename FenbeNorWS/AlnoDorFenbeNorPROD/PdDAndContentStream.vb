' Holds three data contracts exchanged through data contract serialization: PdDSdC carries a flat
' set of identifiers, a creation date, hash text and flags, while PdDDownloadSdC bundles one
' ContentStream with an array of DocAntivirusCheckSdC records. Each class keeps its data in
' private backing fields and exposes them through DataMember properties whose names become element
' names on the wire. A setter raises PropertyChanged only when the new value differs from the
' stored one. Elements the contract does not know are kept in ExtensionData, so reserializing an
' instance does not drop them. No call order is required; any property can be set at any time.
Option Strict On
Option Explicit On


Namespace AlnoDorFenbeNorPROD
    
    ''' <summary>
    ''' The serializer matches the contract name and namespace given here, not the VB class name, so
    ''' changing either breaks exchange with the service even if the class name stays. Serializable
    ''' also allows runtime serialization of the same fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PdDDownloadSdC", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK.SdC"),  _
     System.SerializableAttribute()>  _
    Public Class PdDDownloadSdC
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized keeps extension data out of runtime serialization; only the data contract
        ''' serializer carries it, through the ExtensionData property.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets runtime deserialization accept older data that lacks this field,
        ''' leaving it Nothing. A Nothing array means no checks were supplied, which differs from an
        ''' empty array.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AntiVirusChecksField() As DocAntivirusCheckSdC
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ContentField As ContentStream
        
        ''' <summary>
        ''' Hidden from property grids. Its setter raises no PropertyChanged, unlike the data
        ''' properties, so the serializer can fill it without notifying listeners.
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AntiVirusChecks() As DocAntivirusCheckSdC()
            Get
                Return Me.AntiVirusChecksField
            End Get
            Set
                ' The comparison is by reference. Replacing or editing elements inside the same
                ' array raises no event; only assigning a different array instance, or Nothing
                ' after an array, does.
                If (Object.ReferenceEquals(Me.AntiVirusChecksField, value) <> true) Then
                    Me.AntiVirusChecksField = value
                    Me.RaisePropertyChanged("AntiVirusChecks")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Content() As ContentStream
            Get
                Return Me.ContentField
            End Get
            Set
                ' Same reference rule: changing filename or bytes on the current ContentStream
                ' notifies only that object's own listeners, never listeners attached to this
                ' container.
                If (Object.ReferenceEquals(Me.ContentField, value) <> true) Then
                    Me.ContentField = value
                    Me.RaisePropertyChanged("Content")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers receive the exact public property name passed to RaisePropertyChanged, so
        ''' renaming a property also means updating its string literal.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so derived classes can notify for their own members. Setters call it after
        ''' updating the backing field, so handlers that read the property see the new value. In VB,
        ''' RaiseEvent with no handlers attached does nothing, so no null check is needed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' ContentStream uses a different XML namespace from the other two classes here. When it is
    ''' nested inside PdDDownloadSdC, its members are written under this namespace, so the namespace
    ''' must match the service exactly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ContentStream", [Namespace]:="http://docs.oasis-open.org/ns/cmis/core/200908/"),  _
     System.SerializableAttribute()>  _
    Public Class ContentStream
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private filenameField As String
        
        ''' <summary>
        ''' Nullable, so a missing length element stays distinct from a length of zero. Nothing here
        ''' checks that it agrees with the number of bytes in stream.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private lengthField As System.Nullable(Of UInteger)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private mimeTypeField As String
        
        ''' <summary>
        ''' Holds the whole content in memory as one array. The data contract serializer writes a
        ''' byte array as base64 text, which makes the message larger than the raw bytes.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private streamField() As Byte
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property filename() As String
            Get
                Return Me.filenameField
            End Get
            Set
                ' Strings are compared by reference, so assigning a separately built string with
                ' the same characters still raises PropertyChanged, even though the value did not
                ' really change.
                If (Object.ReferenceEquals(Me.filenameField, value) <> true) Then
                    Me.filenameField = value
                    Me.RaisePropertyChanged("filename")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property length() As System.Nullable(Of UInteger)
            Get
                Return Me.lengthField
            End Get
            Set
                ' Nullable equality treats two empty values as equal and an empty value as unequal
                ' to any number. Starting from Nothing, setting 0 raises the event, setting 0
                ' again does not, and then setting Nothing raises it once more.
                If (Me.lengthField.Equals(value) <> true) Then
                    Me.lengthField = value
                    Me.RaisePropertyChanged("length")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property mimeType() As String
            Get
                Return Me.mimeTypeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.mimeTypeField, value) <> true) Then
                    Me.mimeTypeField = value
                    Me.RaisePropertyChanged("mimeType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property stream() As Byte()
            Get
                Return Me.streamField
            End Get
            Set
                ' Reference check only: writing new bytes into the existing array raises nothing,
                ' while assigning a copy with identical bytes does.
                If (Object.ReferenceEquals(Me.streamField, value) <> true) Then
                    Me.streamField = value
                    Me.RaisePropertyChanged("stream")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each class defines its own event and helper instead of sharing a base class, so a change
        ''' to notification behaviour must be repeated in all three.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Shares its contract namespace with PdDDownloadSdC. No DataMember sets an Order, so members
    ''' are serialized in alphabetical order by name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PdDSdC", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK.SdC"),  _
     System.SerializableAttribute()>  _
    Public Class PdDSdC
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Date is a value type, so an incoming message without this element leaves it at
        ''' Date.MinValue rather than Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataCreazioneField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HashField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As String
        
        ''' <summary>
        ''' Likewise, a missing element leaves this at 0, which cannot be told apart from an
        ''' explicit 0 sent by the service.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdAziendaField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdDocOriginaleField() As DocTipologiaPdVSdC
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdPdVField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdSetupField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdSoggettoFirmaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdUtenteCreazioneField As String
        
        ''' <summary>
        ''' A missing element reads as False, the same as an explicit False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsStorageField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SoggettoFirmaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TipoHashField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UtenteCreazioneField As String
        
        ''' <summary>
        ''' Keeps elements the contract does not know, so they survive a round trip through this
        ''' class.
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DataCreazione() As Date
            Get
                Return Me.DataCreazioneField
            End Get
            Set
                ' DateTime equality compares ticks only, so a value that differs only in its Kind
                ' counts as unchanged and raises no event.
                If (Me.DataCreazioneField.Equals(value) <> true) Then
                    Me.DataCreazioneField = value
                    Me.RaisePropertyChanged("DataCreazione")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Hash() As String
            Get
                Return Me.HashField
            End Get
            Set
                ' Compared by reference like the other strings. Nothing here keeps Hash consistent
                ' with TipoHash; each is set on its own.
                If (Object.ReferenceEquals(Me.HashField, value) <> true) Then
                    Me.HashField = value
                    Me.RaisePropertyChanged("Hash")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Id() As String
            Get
                Return Me.IdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IdField, value) <> true) Then
                    Me.IdField = value
                    Me.RaisePropertyChanged("Id")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdAzienda() As Integer
            Get
                Return Me.IdAziendaField
            End Get
            Set
                ' Value comparison: on a fresh instance, setting IdAzienda to 0 matches the
                ' default and raises no event, while setting 5 raises one.
                If (Me.IdAziendaField.Equals(value) <> true) Then
                    Me.IdAziendaField = value
                    Me.RaisePropertyChanged("IdAzienda")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdDocOriginale() As DocTipologiaPdVSdC()
            Get
                Return Me.IdDocOriginaleField
            End Get
            Set
                ' Reference comparison again, so editing entries of the current array notifies
                ' nobody; assign a new array to signal the change.
                If (Object.ReferenceEquals(Me.IdDocOriginaleField, value) <> true) Then
                    Me.IdDocOriginaleField = value
                    Me.RaisePropertyChanged("IdDocOriginale")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdPdV() As String
            Get
                Return Me.IdPdVField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IdPdVField, value) <> true) Then
                    Me.IdPdVField = value
                    Me.RaisePropertyChanged("IdPdV")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdSetup() As String
            Get
                Return Me.IdSetupField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IdSetupField, value) <> true) Then
                    Me.IdSetupField = value
                    Me.RaisePropertyChanged("IdSetup")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdSoggettoFirma() As String
            Get
                Return Me.IdSoggettoFirmaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IdSoggettoFirmaField, value) <> true) Then
                    Me.IdSoggettoFirmaField = value
                    Me.RaisePropertyChanged("IdSoggettoFirma")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdUtenteCreazione() As String
            Get
                Return Me.IdUtenteCreazioneField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IdUtenteCreazioneField, value) <> true) Then
                    Me.IdUtenteCreazioneField = value
                    Me.RaisePropertyChanged("IdUtenteCreazione")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsStorage() As Boolean
            Get
                Return Me.IsStorageField
            End Get
            Set
                ' On a fresh instance, setting False matches the default and raises no event; only
                ' a real flip to True notifies.
                If (Me.IsStorageField.Equals(value) <> true) Then
                    Me.IsStorageField = value
                    Me.RaisePropertyChanged("IsStorage")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SoggettoFirma() As String
            Get
                Return Me.SoggettoFirmaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SoggettoFirmaField, value) <> true) Then
                    Me.SoggettoFirmaField = value
                    Me.RaisePropertyChanged("SoggettoFirma")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TipoHash() As String
            Get
                Return Me.TipoHashField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TipoHashField, value) <> true) Then
                    Me.TipoHashField = value
                    Me.RaisePropertyChanged("TipoHash")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UtenteCreazione() As String
            Get
                Return Me.UtenteCreazioneField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UtenteCreazioneField, value) <> true) Then
                    Me.UtenteCreazioneField = value
                    Me.RaisePropertyChanged("UtenteCreazione")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same helper as in the other two classes: it builds a new PropertyChangedEventArgs for
        ''' each call and does nothing when no handler is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
