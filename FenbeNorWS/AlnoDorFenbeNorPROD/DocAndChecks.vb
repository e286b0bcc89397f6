' Holds the data records for a document, its encrypted metadata entries, its file check results
' and a document check result, so they can be read and written by data-contract serialization and
' by the runtime's formatter-based serialization. DocSdC is the central record: besides its own
' scalar values it carries arrays of EncryptedMetadataSdC and FileCheckSdC, and an Indici map of
' named values; DocumentCheckSdC stands on its own. All four classes share one pattern: a private
' backing field for each property, and a setter that stores a new value and then raises
' PropertyChanged, but only when the value differs from the stored one. Each class also keeps any
' XML elements it does not recognise, so a round trip does not lose data added by a newer
' contract. No call order is required; each instance's state lives only in its own fields.
Option Strict On
Option Explicit On


Namespace AlnoDorFenbeNorPROD
    
    ''' <summary>
    ''' The data contract name and namespace are fixed here, so renaming the class does not change
    ''' the element name on the wire. Serializable makes the private fields eligible for
    ''' formatter-based serialization. DebuggerStepThrough makes the debugger step over these
    ''' accessors rather than into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DocSdC", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK.SdC")>  _
    Public Class DocSdC
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stores elements found during data-contract deserialization that match no member, so they
        ''' can be written back out unchanged. It is excluded from formatter-based serialization
        ''' because ExtensionDataObject is only meaningful to the data-contract serializer.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets formatter-based deserialization accept a stream that lacks this
        ''' field; the field then keeps its default, which for a Nullable is Nothing, meaning "not
        ''' supplied".
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AnnoRiferimentoDocField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Nothing here means no save date is known; a present value with any time component is
        ''' compared in full by the setter, not by calendar day alone.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataSaveFileField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataScartoField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataStorageField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Not nullable, so a missing value and an explicit False cannot be told apart once
        ''' deserialized.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DocumentoSensibileField As Boolean
        
        ''' <summary>
        ''' Nothing and an empty array are different states; code reading EncryptedMetadata must
        ''' check for Nothing before looping over it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EncryptedMetadataField() As EncryptedMetadataSdC
        
        ''' <summary>
        ''' Defaults to 0 when absent, so a zero length cannot be told apart from a length that was
        ''' never sent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileLengthField As Long
        
        ''' <summary>
        ''' Hash, HashPre and HashPreEncryption are each paired with a TipoHash, TipoHashPre and
        ''' TipoHashPreEncryption string stored in its own field; nothing in this class keeps the
        ''' members of a pair consistent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HashField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HashPreField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HashPreEncryptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As String
        
        ''' <summary>
        ''' Defaults to 0 when the value is absent from the stream.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdAziendaField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdDocOriginaleField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdPdAField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdPdVField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdRdVField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdSetupField As String
        
        ''' <summary>
        ''' Held as a Long, unlike IdAzienda, which is an Integer; values above Integer.MaxValue fit
        ''' here but would overflow if copied into an Integer.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdTipologiaField As Long
        
        ''' <summary>
        ''' Values are typed as Object, so on serialization each value is written with its runtime
        ''' type, and the serializer must be able to resolve that type or the call fails.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IndiciField As System.Collections.Generic.Dictionary(Of String, Object)
        
        ''' <summary>
        ''' Three states: True, False, or Nothing for "not determined".
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private InfettoField As System.Nullable(Of Boolean)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsStorageField As Boolean
        
        ''' <summary>
        ''' Holds the most recent file check results as a whole array; replacing the array is the
        ''' only change the setter can detect.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LastFileCheckField() As FileCheckSdC
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NumPagineField As System.Nullable(Of Long)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PathFileField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RevisionChangeFileField As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' A nullable enum, so Nothing is distinct from the enum member whose value is 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RevisionCheckChangeField As System.Nullable(Of FenbeNorWS.AlnoDorFenbeNorPROD.CostantiSdCTipoModificaPdV)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RevisionIdPdVField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RevisionIdPdVOriginField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RevisionLastField As System.Nullable(Of Boolean)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RevisionNumberField As System.Nullable(Of Integer)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ScartatoField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TipoHashField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TipoHashPreField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TipoHashPreEncryptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private VersioneDocumentoField As Integer
        
        ''' <summary>
        ''' Browsable(False) hides this property from property grids and designers. The serializer
        ''' reads and writes it to carry the unrecognised elements.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                ' Unlike the data properties, this setter has no equality check and raises no
                ' event, so replacing the extension data is never reported to listeners.
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataMember is placed on the property, not the field, so the data-contract serializer
        ''' reads and writes through this getter and setter under the name AnnoRiferimentoDoc.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AnnoRiferimentoDoc() As System.Nullable(Of Integer)
            Get
                Return Me.AnnoRiferimentoDocField
            End Get
            Set
                ' Nullable Equals treats two Nothing values as equal and a present value as equal
                ' only to the same number. Setting 2023 when 2023 is stored therefore raises
                ' nothing, while going from Nothing to 2023 or from 2023 back to Nothing raises
                ' the event.
                If (Me.AnnoRiferimentoDocField.Equals(value) <> true) Then
                    Me.AnnoRiferimentoDocField = value
                    ' The field is assigned first, so a handler that reads the property sees the
                    ' new value.
                    Me.RaisePropertyChanged("AnnoRiferimentoDoc")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DataSaveFile() As System.Nullable(Of Date)
            Get
                Return Me.DataSaveFileField
            End Get
            Set
                ' Date equality compares ticks only and ignores Kind. Storing the same instant
                ' marked Utc over one marked Local with equal ticks counts as no change, so the
                ' old Kind is kept and no event is raised.
                If (Me.DataSaveFileField.Equals(value) <> true) Then
                    Me.DataSaveFileField = value
                    Me.RaisePropertyChanged("DataSaveFile")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DataScarto() As System.Nullable(Of Date)
            Get
                Return Me.DataScartoField
            End Get
            Set
                If (Me.DataScartoField.Equals(value) <> true) Then
                    Me.DataScartoField = value
                    Me.RaisePropertyChanged("DataScarto")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DataStorage() As System.Nullable(Of Date)
            Get
                Return Me.DataStorageField
            End Get
            Set
                If (Me.DataStorageField.Equals(value) <> true) Then
                    Me.DataStorageField = value
                    Me.RaisePropertyChanged("DataStorage")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DocumentoSensibile() As Boolean
            Get
                Return Me.DocumentoSensibileField
            End Get
            Set
                ' Boolean Equals means setting False on a field that already holds False,
                ' including the default, raises no event.
                If (Me.DocumentoSensibileField.Equals(value) <> true) Then
                    Me.DocumentoSensibileField = value
                    Me.RaisePropertyChanged("DocumentoSensibile")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EncryptedMetadata() As EncryptedMetadataSdC()
            Get
                Return Me.EncryptedMetadataField
            End Get
            Set
                ' Arrays are compared by reference. Assigning a different array with identical
                ' contents still raises the event, while changing elements inside the stored array
                ' raises nothing, because the setter never runs.
                If (Object.ReferenceEquals(Me.EncryptedMetadataField, value) <> true) Then
                    Me.EncryptedMetadataField = value
                    Me.RaisePropertyChanged("EncryptedMetadata")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FileLength() As Long
            Get
                Return Me.FileLengthField
            End Get
            Set
                ' Long Equals compares numerically, so only a different length raises the event.
                If (Me.FileLengthField.Equals(value) <> true) Then
                    Me.FileLengthField = value
                    Me.RaisePropertyChanged("FileLength")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Hash() As String
            Get
                Return Me.HashField
            End Get
            Set
                ' Strings are compared by reference, not by text. A separate string instance
                ' holding the same characters usually counts as a change and raises the event;
                ' assigning Nothing over Nothing does not.
                If (Object.ReferenceEquals(Me.HashField, value) <> true) Then
                    Me.HashField = value
                    Me.RaisePropertyChanged("Hash")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property HashPre() As String
            Get
                Return Me.HashPreField
            End Get
            Set
                If (Object.ReferenceEquals(Me.HashPreField, value) <> true) Then
                    Me.HashPreField = value
                    Me.RaisePropertyChanged("HashPre")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property HashPreEncryption() As String
            Get
                Return Me.HashPreEncryptionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.HashPreEncryptionField, value) <> true) Then
                    Me.HashPreEncryptionField = value
                    Me.RaisePropertyChanged("HashPreEncryption")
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
                ' An Integer compare; 0 over the default 0 counts as no change.
                If (Me.IdAziendaField.Equals(value) <> true) Then
                    Me.IdAziendaField = value
                    Me.RaisePropertyChanged("IdAzienda")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdDocOriginale() As String
            Get
                Return Me.IdDocOriginaleField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IdDocOriginaleField, value) <> true) Then
                    Me.IdDocOriginaleField = value
                    Me.RaisePropertyChanged("IdDocOriginale")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdPdA() As String
            Get
                Return Me.IdPdAField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IdPdAField, value) <> true) Then
                    Me.IdPdAField = value
                    Me.RaisePropertyChanged("IdPdA")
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
        Public Property IdRdV() As String
            Get
                Return Me.IdRdVField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IdRdVField, value) <> true) Then
                    Me.IdRdVField = value
                    Me.RaisePropertyChanged("IdRdV")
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
        Public Property IdTipologia() As Long
            Get
                Return Me.IdTipologiaField
            End Get
            Set
                If (Me.IdTipologiaField.Equals(value) <> true) Then
                    Me.IdTipologiaField = value
                    Me.RaisePropertyChanged("IdTipologia")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Indici() As System.Collections.Generic.Dictionary(Of String, Object)
            Get
                Return Me.IndiciField
            End Get
            Set
                ' Only a new dictionary instance is detected. Adding, removing or replacing
                ' entries in the stored dictionary changes its contents without any
                ' PropertyChanged notification.
                If (Object.ReferenceEquals(Me.IndiciField, value) <> true) Then
                    Me.IndiciField = value
                    Me.RaisePropertyChanged("Indici")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Infetto() As System.Nullable(Of Boolean)
            Get
                Return Me.InfettoField
            End Get
            Set
                ' Nullable Boolean Equals separates all three states, so moving from False to
                ' Nothing raises the event just as moving from False to True does.
                If (Me.InfettoField.Equals(value) <> true) Then
                    Me.InfettoField = value
                    Me.RaisePropertyChanged("Infetto")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsStorage() As Boolean
            Get
                Return Me.IsStorageField
            End Get
            Set
                If (Me.IsStorageField.Equals(value) <> true) Then
                    Me.IsStorageField = value
                    Me.RaisePropertyChanged("IsStorage")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LastFileCheck() As FileCheckSdC()
            Get
                Return Me.LastFileCheckField
            End Get
            Set
                ' The same reference rule as EncryptedMetadata applies: editing an element of the
                ' stored array is not reported.
                If (Object.ReferenceEquals(Me.LastFileCheckField, value) <> true) Then
                    Me.LastFileCheckField = value
                    Me.RaisePropertyChanged("LastFileCheck")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NumPagine() As System.Nullable(Of Long)
            Get
                Return Me.NumPagineField
            End Get
            Set
                If (Me.NumPagineField.Equals(value) <> true) Then
                    Me.NumPagineField = value
                    Me.RaisePropertyChanged("NumPagine")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PathFile() As String
            Get
                Return Me.PathFileField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PathFileField, value) <> true) Then
                    Me.PathFileField = value
                    Me.RaisePropertyChanged("PathFile")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RevisionChangeFile() As System.Nullable(Of Boolean)
            Get
                Return Me.RevisionChangeFileField
            End Get
            Set
                If (Me.RevisionChangeFileField.Equals(value) <> true) Then
                    Me.RevisionChangeFileField = value
                    Me.RaisePropertyChanged("RevisionChangeFile")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RevisionCheckChange() As System.Nullable(Of FenbeNorWS.AlnoDorFenbeNorPROD.CostantiSdCTipoModificaPdV)
            Get
                Return Me.RevisionCheckChangeField
            End Get
            Set
                ' Nullable enum Equals compares the underlying values, with Nothing equal only to
                ' Nothing.
                If (Me.RevisionCheckChangeField.Equals(value) <> true) Then
                    Me.RevisionCheckChangeField = value
                    Me.RaisePropertyChanged("RevisionCheckChange")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RevisionIdPdV() As String
            Get
                Return Me.RevisionIdPdVField
            End Get
            Set
                If (Object.ReferenceEquals(Me.RevisionIdPdVField, value) <> true) Then
                    Me.RevisionIdPdVField = value
                    Me.RaisePropertyChanged("RevisionIdPdV")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RevisionIdPdVOrigin() As String
            Get
                Return Me.RevisionIdPdVOriginField
            End Get
            Set
                If (Object.ReferenceEquals(Me.RevisionIdPdVOriginField, value) <> true) Then
                    Me.RevisionIdPdVOriginField = value
                    Me.RaisePropertyChanged("RevisionIdPdVOrigin")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RevisionLast() As System.Nullable(Of Boolean)
            Get
                Return Me.RevisionLastField
            End Get
            Set
                If (Me.RevisionLastField.Equals(value) <> true) Then
                    Me.RevisionLastField = value
                    Me.RaisePropertyChanged("RevisionLast")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RevisionNumber() As System.Nullable(Of Integer)
            Get
                Return Me.RevisionNumberField
            End Get
            Set
                ' Going from Nothing to 0 counts as a change, because a present 0 is not equal to
                ' an absent value.
                If (Me.RevisionNumberField.Equals(value) <> true) Then
                    Me.RevisionNumberField = value
                    Me.RaisePropertyChanged("RevisionNumber")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Scartato() As Boolean
            Get
                Return Me.ScartatoField
            End Get
            Set
                If (Me.ScartatoField.Equals(value) <> true) Then
                    Me.ScartatoField = value
                    Me.RaisePropertyChanged("Scartato")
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
        Public Property TipoHashPre() As String
            Get
                Return Me.TipoHashPreField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TipoHashPreField, value) <> true) Then
                    Me.TipoHashPreField = value
                    Me.RaisePropertyChanged("TipoHashPre")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TipoHashPreEncryption() As String
            Get
                Return Me.TipoHashPreEncryptionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TipoHashPreEncryptionField, value) <> true) Then
                    Me.TipoHashPreEncryptionField = value
                    Me.RaisePropertyChanged("TipoHashPreEncryption")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property VersioneDocumento() As Integer
            Get
                Return Me.VersioneDocumentoField
            End Get
            Set
                If (Me.VersioneDocumentoField.Equals(value) <> true) Then
                    Me.VersioneDocumentoField = value
                    Me.RaisePropertyChanged("VersioneDocumento")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers are notified with the property name as a string, matching the names passed by
        ''' each setter.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so subclasses can raise notifications for their own properties. RaiseEvent
        ''' does nothing when no handler is attached. Handlers run synchronously on the thread that
        ''' called the setter; an exception from a handler reaches that caller after the field has
        ''' already changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One metadata entry attached to a DocSdC through its EncryptedMetadata array, with the same
    ''' data-contract name, namespace and change-notification pattern as DocSdC.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="EncryptedMetadataSdC", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK.SdC")>  _
    Public Class EncryptedMetadataSdC
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Keeps unrecognised elements across a data-contract round trip and is left out of
        ''' formatter-based serialization.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KeyField As String
        
        ''' <summary>
        ''' A non-nullable enum, so when absent it holds the member whose underlying value is 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MetadataTypeField As FenbeNorWS.AlnoDorFenbeNorPROD.CostantiSdCIndexTypes
        
        ''' <summary>
        ''' Defaults to 0 when absent; the class itself does not check it against the other entries
        ''' in the array.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PositionField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ValueField As String
        
        ''' <summary>
        ''' Raw bytes; only the array reference is stored and compared, so the caller keeps the
        ''' ability to change the bytes in place.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ValueTextField() As Byte
        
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
        Public Property Key() As String
            Get
                Return Me.KeyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.KeyField, value) <> true) Then
                    Me.KeyField = value
                    Me.RaisePropertyChanged("Key")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MetadataType() As FenbeNorWS.AlnoDorFenbeNorPROD.CostantiSdCIndexTypes
            Get
                Return Me.MetadataTypeField
            End Get
            Set
                ' Enum Equals compares underlying values; reassigning the current member raises
                ' nothing.
                If (Me.MetadataTypeField.Equals(value) <> true) Then
                    Me.MetadataTypeField = value
                    Me.RaisePropertyChanged("MetadataType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Position() As Integer
            Get
                Return Me.PositionField
            End Get
            Set
                ' Integer compare; the event is raised only for a different number.
                If (Me.PositionField.Equals(value) <> true) Then
                    Me.PositionField = value
                    Me.RaisePropertyChanged("Position")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Value() As String
            Get
                Return Me.ValueField
            End Get
            Set
                ' Inside this setter the name value resolves to the implicit parameter, not to the
                ' Value property, because VB names are case-insensitive and the parameter is in
                ' the nearer scope; the Me-qualified field keeps the two apart.
                If (Object.ReferenceEquals(Me.ValueField, value) <> true) Then
                    Me.ValueField = value
                    Me.RaisePropertyChanged("Value")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ValueText() As Byte()
            Get
                Return Me.ValueTextField
            End Get
            Set
                ' A new array with the same bytes is still treated as a change because only
                ' references are compared.
                If (Object.ReferenceEquals(Me.ValueTextField, value) <> true) Then
                    Me.ValueTextField = value
                    Me.RaisePropertyChanged("ValueText")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One file check result, kept in the LastFileCheck array of a DocSdC; it follows the same
    ''' serialization and notification pattern as the other records here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="FileCheckSdC", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK.SdC")>  _
    Public Class FileCheckSdC
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds elements this contract does not define so they survive a data-contract round trip.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Not nullable, so a check whose date was never set holds Date.MinValue rather than
        ''' Nothing; readers should treat that value as "no date".
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CheckDateField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CheckIdField As String
        
        ''' <summary>
        ''' Both enum fields default to the member with value 0 when they are missing from the
        ''' stream.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CheckResultField As FenbeNorWS.AlnoDorFenbeNorPROD.CostantiSdCResultCheckFile
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CheckTypeField As FenbeNorWS.AlnoDorFenbeNorPROD.CostantiSdCTypeCheckFile
        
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
        Public Property CheckDate() As Date
            Get
                Return Me.CheckDateField
            End Get
            Set
                ' Date equality ignores Kind, so resetting the same ticks with a different Kind
                ' leaves the stored value and raises nothing.
                If (Me.CheckDateField.Equals(value) <> true) Then
                    Me.CheckDateField = value
                    Me.RaisePropertyChanged("CheckDate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CheckId() As String
            Get
                Return Me.CheckIdField
            End Get
            Set
                ' The same reference comparison as the other string properties: equal text from a
                ' different instance usually raises the event.
                If (Object.ReferenceEquals(Me.CheckIdField, value) <> true) Then
                    Me.CheckIdField = value
                    Me.RaisePropertyChanged("CheckId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CheckResult() As FenbeNorWS.AlnoDorFenbeNorPROD.CostantiSdCResultCheckFile
            Get
                Return Me.CheckResultField
            End Get
            Set
                ' Only a different enum value raises the event.
                If (Me.CheckResultField.Equals(value) <> true) Then
                    Me.CheckResultField = value
                    Me.RaisePropertyChanged("CheckResult")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CheckType() As FenbeNorWS.AlnoDorFenbeNorPROD.CostantiSdCTypeCheckFile
            Get
                Return Me.CheckTypeField
            End Get
            Set
                If (Me.CheckTypeField.Equals(value) <> true) Then
                    Me.CheckTypeField = value
                    Me.RaisePropertyChanged("CheckType")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A standalone record of one document check: its date, its outcome and its kind. It uses the
    ''' same data-contract name, namespace and change-notification pattern as the other classes
    ''' here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DocumentCheckSdC", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK.SdC")>  _
    Public Class DocumentCheckSdC
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Excluded from formatter-based serialization; it carries only unknown data-contract
        ''' elements.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Non-nullable like CheckDate, so an unset check date reads as Date.MinValue.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataControlloField As Date
        
        ''' <summary>
        ''' Esito and Tipo are enums that fall back to their 0-valued member when absent, so that
        ''' member also stands for "not supplied".
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EsitoField As FenbeNorWS.AlnoDorFenbeNorPROD.CostantiSdCEsitoCheckDocumento
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TipoField As FenbeNorWS.AlnoDorFenbeNorPROD.CostantiSdCTipoCheckDocumento
        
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
        Public Property DataControllo() As Date
            Get
                Return Me.DataControlloField
            End Get
            Set
                ' Tick-based equality; a change of Kind alone is not detected.
                If (Me.DataControlloField.Equals(value) <> true) Then
                    Me.DataControlloField = value
                    Me.RaisePropertyChanged("DataControllo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Esito() As FenbeNorWS.AlnoDorFenbeNorPROD.CostantiSdCEsitoCheckDocumento
            Get
                Return Me.EsitoField
            End Get
            Set
                ' Enum compare by underlying value; the field is written before the notification
                ' so handlers see the new result.
                If (Me.EsitoField.Equals(value) <> true) Then
                    Me.EsitoField = value
                    Me.RaisePropertyChanged("Esito")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Tipo() As FenbeNorWS.AlnoDorFenbeNorPROD.CostantiSdCTipoCheckDocumento
            Get
                Return Me.TipoField
            End Get
            Set
                ' Reassigning the current value raises no event.
                If (Me.TipoField.Equals(value) <> true) Then
                    Me.TipoField = value
                    Me.RaisePropertyChanged("Tipo")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Shared by all three properties; each notification carries the property name as a string.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent is a no-op with no subscribers; otherwise handlers run in turn before the
        ''' setter returns.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
