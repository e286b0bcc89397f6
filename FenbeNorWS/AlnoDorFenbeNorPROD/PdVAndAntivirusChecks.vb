' Defines three serializable data contracts for DataContractSerializer messages. PdVSdC is a flat
' record of many scalar fields plus one nested AntivirusCheckSdC. DocAntivirusCheckSdC extends
' AntivirusCheckSdC with per-file details and may appear wherever the base type is declared. Every
' public property reads a private backing field and, in its setter, raises PropertyChanged only
' when the incoming value differs from the stored one: strings and objects are compared by
' reference identity, value and Nullable types by Equals. Each class keeps incoming XML members it
' does not recognise in ExtensionData, so a read, change and write round trip keeps them.
Option Strict On
Option Explicit On


Namespace AlnoDorFenbeNorPROD
    
    ''' <summary>
    ''' The wire name and XML namespace come from the DataContract attribute, not from the class
    ''' name. Renaming the VB class leaves the message shape unchanged, while editing Name or
    ''' Namespace stops it matching the other side's contract. DebuggerStepThrough makes the
    ''' debugger step over every member of this class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PdVSdC", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK.SdC"),  _
     System.SerializableAttribute()>  _
    Public Class PdVSdC
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds members of an incoming message that match no DataMember here. The serializer fills
        ''' it on read and writes it back on write, so members unknown to this class are carried
        ''' through. NonSerialized leaves it out when the object goes through a formatter via the
        ''' Serializable attribute.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField, repeated on every backing field, lets a formatter read a stream that
        ''' lacks this field without failing; the field then keeps its default. Being Nullable, an
        ''' absent year reads as Nothing rather than 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AnnoRiferimentoDocField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Plain Boolean: when the member is absent it stays False, the same as an explicit False,
        ''' unlike the Nullable fields, which can report absence as Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AnnullatoField As Boolean
        
        ''' <summary>
        ''' After deserialization this may hold a DocAntivirusCheckSdC, because of the KnownType on
        ''' AntivirusCheckSdC. Code that needs the per-file members must test the runtime type
        ''' before casting.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AntivirusCheckField As FenbeNorWS.AlnoDorFenbeNorPROD.AntivirusCheckSdC
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CodFiscaleField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataAnnullatoField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Not Nullable, so a missing member leaves Date.MinValue here rather than Nothing. Callers
        ''' that test for an unset creation value must compare against that.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataCreazioneField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DocumentiSensibiliField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HashField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HashPrePdVField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As String
        
        ''' <summary>
        ''' Integer with no Nullable wrapper: an absent member reads as 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdAziendaField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdPdAField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdRdAVField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdRdVField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdSetupField As String
        
        ''' <summary>
        ''' A Long that defaults to 0, whereas DocAntivirusCheckSdC declares a member of the same
        ''' name as Nullable(Of Long). Under Option Strict an implicit assignment from that one into
        ''' this one is rejected, so copying between them needs an explicit rule for Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdTipologiaField As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdUtenteAnnullaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdUtenteCreazioneField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsStorageField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsStoragePrePdVField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NumeroDocField As Integer
        
        ''' <summary>
        ''' The two PageSize fields are separate Nullable integers. Either can be Nothing
        ''' independently of the other, and nothing here relates their values.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PageSizeDocKBPdAField As System.Nullable(Of Integer)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PageSizeDocKBPdVField As System.Nullable(Of Integer)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PartitaIVAField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RagioneSocialeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RevisionIdPdVField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RevisionIdPdVOriginField As String
        
        ''' <summary>
        ''' Three states: Nothing, True and False. Readers must handle Nothing before using .Value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RevisionLastField As System.Nullable(Of Boolean)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RevisionNumberField As System.Nullable(Of Integer)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StatoOperazioneField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TipoHashField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TipoHashPrePdVField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TipologiaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UtenteAnnullaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UtenteCreazioneField As String
        
        ''' <summary>
        ''' Raised by RaisePropertyChanged after the backing field has been assigned, so a handler
        ''' that reads the property sees the new value. ExtensionData never raises it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The setter assigns directly, with no comparison and no PropertyChanged, unlike every
        ''' data property. DebuggerNonUserCode keeps it out of user-code debugging as well.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataMember without Name or Order: the wire name is the property name, and members are
        ''' written in alphabetical order. Renaming a property therefore changes its element name
        ''' and possibly its position in the message.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AnnoRiferimentoDoc() As System.Nullable(Of Integer)
            Get
                Return Me.AnnoRiferimentoDocField
            End Get
            Set
                ' Nullable.Equals treats two Nothing values as equal and otherwise compares the
                ' wrapped values. Nothing to 5 raises the event, 5 to 5 does not, and 5 to Nothing
                ' does.
                If (Me.AnnoRiferimentoDocField.Equals(value) <> true) Then
                    Me.AnnoRiferimentoDocField = value
                    Me.RaisePropertyChanged("AnnoRiferimentoDoc")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Annullato() As Boolean
            Get
                Return Me.AnnullatoField
            End Get
            Set
                ' Boolean.Equals: False to True assigns and raises "Annullato"; assigning True a
                ' second time does nothing.
                If (Me.AnnullatoField.Equals(value) <> true) Then
                    Me.AnnullatoField = value
                    Me.RaisePropertyChanged("Annullato")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AntivirusCheck() As FenbeNorWS.AlnoDorFenbeNorPROD.AntivirusCheckSdC
            Get
                Return Me.AntivirusCheckField
            End Get
            Set
                ' ReferenceEquals compares identity. Assigning the same AntivirusCheckSdC instance
                ' is a no-op, while a different instance with identical contents still replaces
                ' the field and raises the event. Changes made inside the nested object raise only
                ' its own PropertyChanged, never this class's.
                If (Object.ReferenceEquals(Me.AntivirusCheckField, value) <> true) Then
                    Me.AntivirusCheckField = value
                    Me.RaisePropertyChanged("AntivirusCheck")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CodFiscale() As String
            Get
                Return Me.CodFiscaleField
            End Get
            Set
                ' For strings, ReferenceEquals tests identity, not text. If the field holds one
                ' "ABC" and a separately built "ABC" is assigned, the setter replaces it and
                ' notifies. Nothing over Nothing raises nothing.
                If (Object.ReferenceEquals(Me.CodFiscaleField, value) <> true) Then
                    Me.CodFiscaleField = value
                    Me.RaisePropertyChanged("CodFiscale")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DataAnnullato() As System.Nullable(Of Date)
            Get
                Return Me.DataAnnullatoField
            End Get
            Set
                ' Same Nullable rule as AnnoRiferimentoDoc: clearing an already cleared value to
                ' Nothing is silent, while any transition between Nothing and a value notifies.
                If (Me.DataAnnullatoField.Equals(value) <> true) Then
                    Me.DataAnnullatoField = value
                    Me.RaisePropertyChanged("DataAnnullato")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DataCreazione() As Date
            Get
                Return Me.DataCreazioneField
            End Get
            Set
                ' Date.Equals compares tick counts only, so two values with equal ticks but
                ' different Kind count as equal and raise no event.
                If (Me.DataCreazioneField.Equals(value) <> true) Then
                    Me.DataCreazioneField = value
                    Me.RaisePropertyChanged("DataCreazione")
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
        Public Property Hash() As String
            Get
                Return Me.HashField
            End Get
            Set
                ' Hash and TipoHash are independent strings; setting one neither updates nor
                ' checks the other, and the same holds for the PrePdV pair.
                If (Object.ReferenceEquals(Me.HashField, value) <> true) Then
                    Me.HashField = value
                    Me.RaisePropertyChanged("Hash")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property HashPrePdV() As String
            Get
                Return Me.HashPrePdVField
            End Get
            Set
                ' Identity comparison as in CodFiscale. Re-assigning text equal to the stored text
                ' from a different string instance still notifies.
                If (Object.ReferenceEquals(Me.HashPrePdVField, value) <> true) Then
                    Me.HashPrePdVField = value
                    Me.RaisePropertyChanged("HashPrePdV")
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
                ' Integer.Equals: 0 to 7 raises "IdAzienda", 7 to 7 does not.
                If (Me.IdAziendaField.Equals(value) <> true) Then
                    Me.IdAziendaField = value
                    Me.RaisePropertyChanged("IdAzienda")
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
        Public Property IdRdAV() As String
            Get
                Return Me.IdRdAVField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IdRdAVField, value) <> true) Then
                    Me.IdRdAVField = value
                    Me.RaisePropertyChanged("IdRdAV")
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
                ' Long.Equals on non-nullable values; the event fires only when the number
                ' actually changes.
                If (Me.IdTipologiaField.Equals(value) <> true) Then
                    Me.IdTipologiaField = value
                    Me.RaisePropertyChanged("IdTipologia")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdUtenteAnnulla() As String
            Get
                Return Me.IdUtenteAnnullaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IdUtenteAnnullaField, value) <> true) Then
                    Me.IdUtenteAnnullaField = value
                    Me.RaisePropertyChanged("IdUtenteAnnulla")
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
                ' IsStorage and IsStoragePrePdV are separate flags, and setting one never changes
                ' the other.
                If (Me.IsStorageField.Equals(value) <> true) Then
                    Me.IsStorageField = value
                    Me.RaisePropertyChanged("IsStorage")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsStoragePrePdV() As Boolean
            Get
                Return Me.IsStoragePrePdVField
            End Get
            Set
                If (Me.IsStoragePrePdVField.Equals(value) <> true) Then
                    Me.IsStoragePrePdVField = value
                    Me.RaisePropertyChanged("IsStoragePrePdV")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NumeroDoc() As Integer
            Get
                Return Me.NumeroDocField
            End Get
            Set
                ' NumeroDoc is stored as given; no range is enforced, so 0 or a negative number is
                ' accepted and notified like any other change.
                If (Me.NumeroDocField.Equals(value) <> true) Then
                    Me.NumeroDocField = value
                    Me.RaisePropertyChanged("NumeroDoc")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PageSizeDocKBPdA() As System.Nullable(Of Integer)
            Get
                Return Me.PageSizeDocKBPdAField
            End Get
            Set
                ' Nullable(Of Integer).Equals: Nothing to 0 counts as a change and raises the
                ' event, because Nothing and 0 are different values.
                If (Me.PageSizeDocKBPdAField.Equals(value) <> true) Then
                    Me.PageSizeDocKBPdAField = value
                    Me.RaisePropertyChanged("PageSizeDocKBPdA")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PageSizeDocKBPdV() As System.Nullable(Of Integer)
            Get
                Return Me.PageSizeDocKBPdVField
            End Get
            Set
                If (Me.PageSizeDocKBPdVField.Equals(value) <> true) Then
                    Me.PageSizeDocKBPdVField = value
                    Me.RaisePropertyChanged("PageSizeDocKBPdV")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PartitaIVA() As String
            Get
                Return Me.PartitaIVAField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PartitaIVAField, value) <> true) Then
                    Me.PartitaIVAField = value
                    Me.RaisePropertyChanged("PartitaIVA")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RagioneSociale() As String
            Get
                Return Me.RagioneSocialeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.RagioneSocialeField, value) <> true) Then
                    Me.RagioneSocialeField = value
                    Me.RaisePropertyChanged("RagioneSociale")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RevisionIdPdV() As String
            Get
                Return Me.RevisionIdPdVField
            End Get
            Set
                ' RevisionIdPdV and RevisionIdPdVOrigin are plain strings; no link between them or
                ' with RevisionNumber is kept here.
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
                ' Nothing to False raises "RevisionLast", because a Nullable holding False is not
                ' equal to an empty one.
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
                ' Nothing to 1 notifies, 1 to 1 does not, 1 to 2 does.
                If (Me.RevisionNumberField.Equals(value) <> true) Then
                    Me.RevisionNumberField = value
                    Me.RaisePropertyChanged("RevisionNumber")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property StatoOperazione() As String
            Get
                Return Me.StatoOperazioneField
            End Get
            Set
                ' Any string is accepted, including Nothing and the empty string; only the
                ' identity test decides whether the event fires.
                If (Object.ReferenceEquals(Me.StatoOperazioneField, value) <> true) Then
                    Me.StatoOperazioneField = value
                    Me.RaisePropertyChanged("StatoOperazione")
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
        Public Property TipoHashPrePdV() As String
            Get
                Return Me.TipoHashPrePdVField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TipoHashPrePdVField, value) <> true) Then
                    Me.TipoHashPrePdVField = value
                    Me.RaisePropertyChanged("TipoHashPrePdV")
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UtenteAnnulla() As String
            Get
                Return Me.UtenteAnnullaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UtenteAnnullaField, value) <> true) Then
                    Me.UtenteAnnullaField = value
                    Me.RaisePropertyChanged("UtenteAnnulla")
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
        ''' Shared by every setter of this class. In VB, RaiseEvent with no subscribers does
        ''' nothing, so no null check is needed. The name string must equal the property name
        ''' exactly, because listeners match on it; renaming a property means updating its string
        ''' too.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' KnownType registers DocAntivirusCheckSdC, so the serializer accepts and emits that subtype
    ''' wherever this base type is declared, such as PdVSdC.AntivirusCheck, tagging the element with
    ''' the subtype's contract name. Without it, such a payload fails to deserialize.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AntivirusCheckSdC", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK.SdC"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.DocAntivirusCheckSdC)),  _
     System.SerializableAttribute()>  _
    Public Class AntivirusCheckSdC
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Shared by this class and DocAntivirusCheckSdC, which declares no extension storage of
        ''' its own.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Non-nullable Date; an absent member leaves Date.MinValue.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataField As Date
        
        ''' <summary>
        ''' Esito and Versione are free strings. No set of allowed outcome values is enforced here.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EsitoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private VersioneField As String
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Data() As Date
            Get
                Return Me.DataField
            End Get
            Set
                ' Date.Equals tick comparison, as in PdVSdC.DataCreazione.
                If (Me.DataField.Equals(value) <> true) Then
                    Me.DataField = value
                    Me.RaisePropertyChanged("Data")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Esito() As String
            Get
                Return Me.EsitoField
            End Get
            Set
                ' Identity comparison: equal text held in a different string instance still raises
                ' "Esito".
                If (Object.ReferenceEquals(Me.EsitoField, value) <> true) Then
                    Me.EsitoField = value
                    Me.RaisePropertyChanged("Esito")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Versione() As String
            Get
                Return Me.VersioneField
            End Get
            Set
                If (Object.ReferenceEquals(Me.VersioneField, value) <> true) Then
                    Me.VersioneField = value
                    Me.RaisePropertyChanged("Versione")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Protected so that DocAntivirusCheckSdC's setters can raise the PropertyChanged event
        ''' they inherit from this class.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Declares no ExtensionData, event or RaisePropertyChanged of its own; it uses the inherited
    ''' ones. On the wire, the base members Data, Esito and Versione are written before this class's
    ''' members, which follow in alphabetical order.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DocAntivirusCheckSdC", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK.SdC"),  _
     System.SerializableAttribute()>  _
    Public Class DocAntivirusCheckSdC
        Inherits FenbeNorWS.AlnoDorFenbeNorPROD.AntivirusCheckSdC
        
        ''' <summary>
        ''' Fields of the subclass also carry OptionalField, so a stream holding only the base
        ''' members reads with these left at their defaults.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdDocOriginaleField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdPdVField As String
        
        ''' <summary>
        ''' Nullable(Of Long), unlike the non-nullable Long IdTipologia of PdVSdC. An absent member
        ''' here reads as Nothing, not 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdTipologiaField As System.Nullable(Of Long)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NomeVirusField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PathFileField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TipoFileField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UrlFileField As String
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdDocOriginale() As String
            Get
                Return Me.IdDocOriginaleField
            End Get
            Set
                ' Uses the inherited RaisePropertyChanged, so subscribers to the base event
                ' receive "IdDocOriginale" like any base property name.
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
                ' IdPdV is a plain string and is not checked against any PdVSdC.Id value here.
                If (Object.ReferenceEquals(Me.IdPdVField, value) <> true) Then
                    Me.IdPdVField = value
                    Me.RaisePropertyChanged("IdPdV")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdTipologia() As System.Nullable(Of Long)
            Get
                Return Me.IdTipologiaField
            End Get
            Set
                ' Nullable(Of Long).Equals: Nothing to 0 notifies, 0 to 0 does not.
                If (Me.IdTipologiaField.Equals(value) <> true) Then
                    Me.IdTipologiaField = value
                    Me.RaisePropertyChanged("IdTipologia")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NomeVirus() As String
            Get
                Return Me.NomeVirusField
            End Get
            Set
                ' NomeVirus is independent of Esito; setting one never changes the other.
                If (Object.ReferenceEquals(Me.NomeVirusField, value) <> true) Then
                    Me.NomeVirusField = value
                    Me.RaisePropertyChanged("NomeVirus")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PathFile() As String
            Get
                Return Me.PathFileField
            End Get
            Set
                ' PathFile, TipoFile and UrlFile are stored exactly as assigned, with no format or
                ' existence check, and each notifies under its own name.
                If (Object.ReferenceEquals(Me.PathFileField, value) <> true) Then
                    Me.PathFileField = value
                    Me.RaisePropertyChanged("PathFile")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TipoFile() As String
            Get
                Return Me.TipoFileField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TipoFileField, value) <> true) Then
                    Me.TipoFileField = value
                    Me.RaisePropertyChanged("TipoFile")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UrlFile() As String
            Get
                Return Me.UrlFileField
            End Get
            Set
                ' Identity comparison as in the other string setters: a new instance with the same
                ' text still replaces the field and raises "UrlFile".
                If (Object.ReferenceEquals(Me.UrlFileField, value) <> true) Then
                    Me.UrlFileField = value
                    Me.RaisePropertyChanged("UrlFile")
                End If
            End Set
        End Property
    End Class
    
End Namespace
