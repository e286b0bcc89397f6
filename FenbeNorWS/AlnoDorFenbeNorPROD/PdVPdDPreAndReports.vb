' Defines four serializable data-contract classes: a document record with hashes, antivirus checks
' and a discard state; a single revision change; a report of counts and sizes; and a subtype of
' that report with one extra count. Each class keeps private backing fields behind public
' properties. Every setter except ExtensionData compares the new value with the stored one and
' raises PropertyChanged only when they differ, so bound views refresh only on real changes.
' ExtensionData holds XML members the current contract does not declare, so they survive a
' read-modify-write round trip. No call order is required.
Option Strict On
Option Explicit On


Namespace AlnoDorFenbeNorPROD
    
    ''' <summary>
    ''' The contract name is fixed here, so renaming the class leaves the serialized type name
    ''' unchanged. DataMember attributes below carry no Name, so renaming a property does change its
    ''' element name. DebuggerStepThrough makes the debugger step over these accessors.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PdVPdDPreSdC", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK.SdC")>  _
    Public Class PdVPdDPreSdC
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Excluded from field-based serializers that honour SerializableAttribute. The
        ''' data-contract serializer reaches it through the ExtensionData property instead.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' With OptionalField, an older field-based stream that lacks this field still
        ''' deserializes, and the field stays Nothing. The same attribute on each field below gives
        ''' it the same tolerance.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AntivirusChecksField() As DocAntivirusCheckSdC
        
        ''' <summary>
        ''' A non-nullable Date: when the element is absent from the incoming data, it stays at
        ''' Date.MinValue rather than Nothing, so "not set" and the minimum date look the same.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataCreazioneField As Date
        
        ''' <summary>
        ''' Nullable, unlike DataCreazioneField, so a missing or nil value is kept as Nothing and
        ''' can be told apart from any real date.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataScartoField? As Date
        
        ''' <summary>
        ''' Stored as plain text. The setter does no format or length check, so callers must keep
        ''' Hash consistent with TipoHash themselves.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HashField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HashPreEncryptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdUtenteCreazioneField As String
        
        ''' <summary>
        ''' Three states: True, False, or Nothing when no result is known. Code reading it must
        ''' handle Nothing separately from False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private InfettoField? As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PathFileField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RevisionChangeFileField? As Boolean
        
        ''' <summary>
        ''' Plain Boolean, so an absent element reads as False and cannot be told apart from an
        ''' explicit False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ScartatoField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TipoHashField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TipoHashPreEncryptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UtenteCreazioneField As String
        
        ''' <summary>
        ''' Browsable(false) hides the property from property grids. The serializer fills it on read
        ''' and writes its contents back on write, which preserves members this class does not
        ''' declare.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                ' No equality check and no PropertyChanged here, unlike every other setter in the
                ' file, so replacing extension data is never announced.
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AntivirusChecks() As DocAntivirusCheckSdC()
            Get
                Return Me.AntivirusChecksField
            End Get
            Set
                ' Compares array references only. Assigning a new array with the same elements
                ' still raises the event, while changing an element inside the current array
                ' raises nothing, because the stored reference is the same.
                If (Object.ReferenceEquals(Me.AntivirusChecksField, value) <> true) Then
                    Me.AntivirusChecksField = value
                    Me.RaisePropertyChanged("AntivirusChecks")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DataCreazione() As Date
            Get
                Return Me.DataCreazioneField
            End Get
            Set
                ' Date.Equals compares ticks only and ignores Kind. A Utc value with the same
                ' ticks as the stored Local value is treated as equal, so neither the field nor
                ' its Kind is updated and no event fires.
                If (Me.DataCreazioneField.Equals(value) <> true) Then
                    Me.DataCreazioneField = value
                    Me.RaisePropertyChanged("DataCreazione")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DataScarto() As Date?
            Get
                Return Me.DataScartoField
            End Get
            Set
                ' Nullable equality: Nothing to Nothing counts as equal and raises nothing.
                ' Nothing to a date, a date to Nothing, or one date to another with different
                ' ticks each store the new value and raise "DataScarto".
                If (Me.DataScartoField.Equals(value) <> true) Then
                    Me.DataScartoField = value
                    Me.RaisePropertyChanged("DataScarto")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Hash() As String
            Get
                Return Me.HashField
            End Get
            Set
                ' Strings are compared by reference, not by content. If two separately built
                ' strings both hold "abc", assigning the second after the first still raises
                ' "Hash". Assigning the same instance again raises nothing.
                If (Object.ReferenceEquals(Me.HashField, value) <> true) Then
                    Me.HashField = value
                    Me.RaisePropertyChanged("Hash")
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
        Public Property Infetto() As Boolean?
            Get
                Return Me.InfettoField
            End Get
            Set
                ' Going from Nothing to False counts as a change and raises "Infetto", because the
                ' nullable comparison treats Nothing and False as different.
                If (Me.InfettoField.Equals(value) <> true) Then
                    Me.InfettoField = value
                    Me.RaisePropertyChanged("Infetto")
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
        Public Property RevisionChangeFile() As Boolean?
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
        Public Property Scartato() As Boolean
            Get
                Return Me.ScartatoField
            End Get
            Set
                ' Value comparison, so assigning True twice raises the event only the first time.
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
        
        ''' <summary>
        ''' Subscribers get the property name as it is passed to RaisePropertyChanged. These literal
        ''' strings must be kept in step with the property names if a property is renamed.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so setters can call this before
        ''' anyone subscribes. It is Protected so that subclasses can raise the same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Records one change to one property: the old and new values as text, where the change
    ''' happened, and which revision it belongs to. The setter pattern is the same as in
    ''' PdVPdDPreSdC.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="RevisionChangeSdC", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK.SdC")>  _
    Public Class RevisionChangeSdC
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Held as a String whatever the type of the changed property, so any conversion to and
        ''' from text is left to callers, as it is for PreviousValueField.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ActualValueField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdDocOriginaleField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdPdVField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PathFileField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PreviousValueField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PropertyNameField As String
        
        ''' <summary>
        ''' Has the same name and type as the field in PdVPdDPreSdC, but the two are independent.
        ''' Nothing here copies or syncs one from the other.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RevisionChangeFileField? As Boolean
        
        ''' <summary>
        ''' Non-nullable, so a revision read without this element carries Date.MinValue.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RevisionDateField As Date
        
        ''' <summary>
        ''' Nullable, so a missing revision number stays Nothing instead of becoming 0. Code that
        ''' sorts or compares revisions must decide where Nothing goes.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RevisionNumberField? As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SectionNameField As String
        
        ''' <summary>
        ''' An enum value type. When the element is absent, the field holds the enum's zero value,
        ''' whether or not that value is a named member.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TipoFileField As CostantiSdCTipoFileSdC
        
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
        Public Property ActualValue() As String
            Get
                Return Me.ActualValueField
            End Get
            Set
                ' Reference comparison, as for all string setters. Setting ActualValue and
                ' PreviousValue raises one event each, so a listener sees two notifications for
                ' one logical change.
                If (Object.ReferenceEquals(Me.ActualValueField, value) <> true) Then
                    Me.ActualValueField = value
                    Me.RaisePropertyChanged("ActualValue")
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
        Public Property PreviousValue() As String
            Get
                Return Me.PreviousValueField
            End Get
            Set
                ' Independent of ActualValue. Nothing checks that the previous and actual values
                ' differ before a change is recorded.
                If (Object.ReferenceEquals(Me.PreviousValueField, value) <> true) Then
                    Me.PreviousValueField = value
                    Me.RaisePropertyChanged("PreviousValue")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PropertyName() As String
            Get
                Return Me.PropertyNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PropertyNameField, value) <> true) Then
                    Me.PropertyNameField = value
                    Me.RaisePropertyChanged("PropertyName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RevisionChangeFile() As Boolean?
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
        Public Property RevisionDate() As Date
            Get
                Return Me.RevisionDateField
            End Get
            Set
                If (Me.RevisionDateField.Equals(value) <> true) Then
                    Me.RevisionDateField = value
                    Me.RaisePropertyChanged("RevisionDate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RevisionNumber() As Integer?
            Get
                Return Me.RevisionNumberField
            End Get
            Set
                ' Example: 3 to 3 raises nothing, 3 to 4 raises "RevisionNumber", and 4 to Nothing
                ' also raises it, because a nullable with no value is not equal to one holding a
                ' value.
                If (Me.RevisionNumberField.Equals(value) <> true) Then
                    Me.RevisionNumberField = value
                    Me.RaisePropertyChanged("RevisionNumber")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SectionName() As String
            Get
                Return Me.SectionNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SectionNameField, value) <> true) Then
                    Me.SectionNameField = value
                    Me.RaisePropertyChanged("SectionName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TipoFile() As CostantiSdCTipoFileSdC
            Get
                Return Me.TipoFileField
            End Get
            Set
                ' Compares the underlying enum values, so assigning the same member again raises
                ' nothing.
                If (Me.TipoFileField.Equals(value) <> true) Then
                    Me.TipoFileField = value
                    Me.RaisePropertyChanged("TipoFile")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same contract as in PdVPdDPreSdC: the event fires synchronously on the caller's thread,
        ''' inside the setter, after the field has been updated.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' KnownType lets a ReportPdASdC instance be sent or received wherever this base type is
    ''' declared. Without it, the serializer would reject the subtype. Any new subclass needs its
    ''' own KnownType entry here.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReportPdVSdC", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK.SdC"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(ReportPdASdC))>  _
    Public Class ReportPdVSdC
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Nullable Integer, so a report with no reference year keeps Nothing rather than 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AnnoRiferimentoDocField? As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataField As Date
        
        ''' <summary>
        ''' Decimal keeps fractional kilobytes exactly. Its scale, such as 1.0 against 1.00, is
        ''' carried but does not affect equality in the setter.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DimensioneKBField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DocumentiSensibiliField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdAziendaField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdSetupField As String
        
        ''' <summary>
        ''' Long, like the other counters below, so very large counts do not overflow an Integer.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdTipologiaField As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NumDocField As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NumPagineField As Long
        
        ''' <summary>
        ''' The only nullable counter besides PageSizeDocKB: an absent value stays Nothing, whereas
        ''' an absent NumPagine reads as 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NumPagineContabiliField? As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NumPdVField As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PageSizeDocKBField? As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TipologiaField As String
        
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
        Public Property AnnoRiferimentoDoc() As Integer?
            Get
                Return Me.AnnoRiferimentoDocField
            End Get
            Set
                If (Me.AnnoRiferimentoDocField.Equals(value) <> true) Then
                    Me.AnnoRiferimentoDocField = value
                    Me.RaisePropertyChanged("AnnoRiferimentoDoc")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Data() As Date
            Get
                Return Me.DataField
            End Get
            Set
                If (Me.DataField.Equals(value) <> true) Then
                    Me.DataField = value
                    Me.RaisePropertyChanged("Data")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DimensioneKB() As Decimal
            Get
                Return Me.DimensioneKBField
            End Get
            Set
                ' Decimal.Equals compares numeric value. Changing 1.0 to 1.00 counts as equal, so
                ' the field keeps 1.0 and no "DimensioneKB" event fires.
                If (Me.DimensioneKBField.Equals(value) <> true) Then
                    Me.DimensioneKBField = value
                    Me.RaisePropertyChanged("DimensioneKB")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DocumentiSensibili() As Boolean
            Get
                Return Me.DocumentiSensibiliField
            End Get
            Set
                If (Me.DocumentiSensibiliField.Equals(value) <> true) Then
                    Me.DocumentiSensibiliField = value
                    Me.RaisePropertyChanged("DocumentiSensibili")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdAzienda() As Integer
            Get
                Return Me.IdAziendaField
            End Get
            Set
                ' A plain Integer, so an absent company id deserializes as 0, and code consuming
                ' it cannot tell "none" from id 0.
                If (Me.IdAziendaField.Equals(value) <> true) Then
                    Me.IdAziendaField = value
                    Me.RaisePropertyChanged("IdAzienda")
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
        Public Property NumDoc() As Long
            Get
                Return Me.NumDocField
            End Get
            Set
                If (Me.NumDocField.Equals(value) <> true) Then
                    Me.NumDocField = value
                    Me.RaisePropertyChanged("NumDoc")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NumPagine() As Long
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
        Public Property NumPagineContabili() As Long?
            Get
                Return Me.NumPagineContabiliField
            End Get
            Set
                ' Moving from Nothing to 0 raises "NumPagineContabili", because a nullable holding
                ' 0 is not equal to one with no value.
                If (Me.NumPagineContabiliField.Equals(value) <> true) Then
                    Me.NumPagineContabiliField = value
                    Me.RaisePropertyChanged("NumPagineContabili")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NumPdV() As Long
            Get
                Return Me.NumPdVField
            End Get
            Set
                If (Me.NumPdVField.Equals(value) <> true) Then
                    Me.NumPdVField = value
                    Me.RaisePropertyChanged("NumPdV")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PageSizeDocKB() As Integer?
            Get
                Return Me.PageSizeDocKBField
            End Get
            Set
                ' Same nullable rule: 0 and Nothing are distinct. Only a change between two
                ' different values, or between a value and Nothing, notifies listeners.
                If (Me.PageSizeDocKBField.Equals(value) <> true) Then
                    Me.PageSizeDocKBField = value
                    Me.RaisePropertyChanged("PageSizeDocKB")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Tipologia() As String
            Get
                Return Me.TipologiaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TipologiaField, value) <> true) Then
                    Me.TipologiaField = value
                    Me.RaisePropertyChanged("Tipologia")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that ReportPdASdC can raise this same event for its own property. The
        ''' subclass declares no event of its own.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Adds one counter to the report. Because the subclass declares no ExtensionData or event of
    ''' its own, it reuses the base storage and notifications. When serialized, its member follows
    ''' the base members.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReportPdASdC", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK.SdC")>  _
    Public Class ReportPdASdC
        Inherits ReportPdVSdC
        
        ''' <summary>
        ''' OptionalField keeps field-based streams written before this field existed readable, with
        ''' the count left at 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NumPdAField As Long
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NumPdA() As Long
            Get
                Return Me.NumPdAField
            End Get
            Set
                ' Calls the inherited Protected RaisePropertyChanged, so handlers attached to a
                ' ReportPdVSdC reference also receive "NumPdA" when the object is really a
                ' ReportPdASdC.
                If (Me.NumPdAField.Equals(value) <> true) Then
                    Me.NumPdAField = value
                    Me.RaisePropertyChanged("NumPdA")
                End If
            End Set
        End Property
    End Class
    
End Namespace
