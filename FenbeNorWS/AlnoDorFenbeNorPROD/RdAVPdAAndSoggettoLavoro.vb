' Three data contract classes, RdAVSdC, PdASdC and SoggettoLavoroSdC, carry records between this
' program and a remote service through DataContractSerializer. PdASdC holds an array of
' SoggettoLavoroSdC in Soggetti. RdAVSdC stands alone. Each class keeps its values in private
' backing fields and exposes them through DataMember properties. Each setter stores a value and
' raises PropertyChanged only when the stored value counts as different, so bound views refresh
' only on real changes. Each class also keeps an ExtensionDataObject, so elements it does not know
' about survive a read followed by a write.
Option Strict On
Option Explicit On

Imports System.Runtime.Serialization

Namespace AlnoDorFenbeNorPROD
    
    ''' <summary>
    ''' The contract Name and Namespace decide the XML element name and namespace this type reads
    ''' and writes, and all three classes share the same namespace. Changing either one stops
    ''' messages from the other side from matching. Serializable also lets formatter-based
    ''' serializers handle the type, and DebuggerStepThrough makes the debugger step over these
    ''' trivial accessors.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="RdAVSdC", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK.SdC"),  _
     System.SerializableAttribute()>  _
    Public Class RdAVSdC
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This field holds the unknown elements that DataContractSerializer keeps on read.
        ''' NonSerialized leaves it out of formatter-based serialization, so only the data contract
        ''' path carries those elements back out.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets a formatter-based stream that lacks this field still deserialize. The
        ''' field then keeps its type default: Nothing for String and arrays, 0 for Integer and
        ''' Long, False for Boolean, and Date.MinValue for Date.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CodFiscaleField As String
        
        ''' <summary>
        ''' A plain Date cannot be empty. If nothing sets it, it reads as Date.MinValue, and callers
        ''' cannot tell that apart from a value that was really sent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataCreazioneField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HashField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdAziendaField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdPdVField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdSetupField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdSoggettoFirmaField As String
        
        ''' <summary>
        ''' The array starts as Nothing, not as an empty array. Code that reads IdTipologia must
        ''' handle Nothing before taking Length or looping.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdTipologiaField() As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdUtenteField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsStorageField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NumPdVField As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PartitaIVAField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RagioneSocialeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SoggettoFirmaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TipoHashField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UrlXSLTField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UtenteField As String
        
        ''' <summary>
        ''' DataContractSerializer fills this property with the elements it did not recognise and
        ''' writes them out again on the next serialization. Browsable(false) hides it from property
        ''' grids and designers.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                ' Unlike the data members, this setter stores the value straight away and raises
                ' no PropertyChanged.
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataMember sits on the property, so the serializer goes through the getter and setter,
        ''' and the setter's change check runs on deserialization too. With no Name or Order given,
        ''' the element name is the property name and members go out in alphabetical order. Renaming
        ''' a property therefore changes both its wire name and its place in the message.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CodFiscale() As String
            Get
                Return Me.CodFiscaleField
            End Get
            Set
                ' Strings are compared by reference, not by content. If the field holds one "ABC"
                ' instance and a different "ABC" instance is assigned, ReferenceEquals is False,
                ' so the field is replaced and the event fires. Assigning Nothing when the field
                ' is already Nothing gives True, so nothing happens.
                If (Object.ReferenceEquals(Me.CodFiscaleField, value) <> true) Then
                    Me.CodFiscaleField = value
                    ' The event is raised after the assignment, so a handler that reads CodFiscale
                    ' sees the new value.
                    Me.RaisePropertyChanged("CodFiscale")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DataCreazione() As Date
            Get
                Return Me.DataCreazioneField
            End Get
            Set
                ' Date.Equals compares ticks only and ignores Kind. Assigning a value with the
                ' same ticks but a different Kind returns True, so the field keeps its old Kind
                ' and no event is raised.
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
                ' Integer comparison is by value: assigning 5 when the field already holds 5 is
                ' skipped, while assigning 6 stores it and notifies.
                If (Me.IdAziendaField.Equals(value) <> true) Then
                    Me.IdAziendaField = value
                    Me.RaisePropertyChanged("IdAzienda")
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
        Public Property IdTipologia() As Long()
            Get
                Return Me.IdTipologiaField
            End Get
            Set
                ' Only a new array reference counts as a change. A new array with the same
                ' elements still raises the event. Writing into the elements of the array returned
                ' by the getter raises nothing, because the getter hands out the stored array
                ' itself.
                If (Object.ReferenceEquals(Me.IdTipologiaField, value) <> true) Then
                    Me.IdTipologiaField = value
                    Me.RaisePropertyChanged("IdTipologia")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdUtente() As String
            Get
                Return Me.IdUtenteField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IdUtenteField, value) <> true) Then
                    Me.IdUtenteField = value
                    Me.RaisePropertyChanged("IdUtente")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsStorage() As Boolean
            Get
                Return Me.IsStorageField
            End Get
            Set
                ' For Boolean, Equals is plain value comparison, so only a real flip between True
                ' and False stores the value and notifies.
                If (Me.IsStorageField.Equals(value) <> true) Then
                    Me.IsStorageField = value
                    Me.RaisePropertyChanged("IsStorage")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NumPdV() As Long
            Get
                Return Me.NumPdVField
            End Get
            Set
                ' NumPdV is a Long compared by value, so re-assigning the current number is
                ' ignored and any other number, including 0, is stored and announced.
                If (Me.NumPdVField.Equals(value) <> true) Then
                    Me.NumPdVField = value
                    Me.RaisePropertyChanged("NumPdV")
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
                ' Like every String member here, RagioneSociale is checked by reference. A caller
                ' that rebuilds the same text into a new string still triggers a notification.
                If (Object.ReferenceEquals(Me.RagioneSocialeField, value) <> true) Then
                    Me.RagioneSocialeField = value
                    Me.RaisePropertyChanged("RagioneSociale")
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
        Public Property UrlXSLT() As String
            Get
                Return Me.UrlXSLTField
            End Get
            Set
                ' UrlXSLT is stored and returned as given. The class neither validates nor fetches
                ' it.
                If (Object.ReferenceEquals(Me.UrlXSLTField, value) <> true) Then
                    Me.UrlXSLTField = value
                    Me.RaisePropertyChanged("UrlXSLT")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Utente() As String
            Get
                Return Me.UtenteField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UtenteField, value) <> true) Then
                    Me.UtenteField = value
                    Me.RaisePropertyChanged("Utente")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers receive the instance as sender and, as PropertyName, the exact string each
        ''' setter passes. That string matches the property name, so it must be updated whenever a
        ''' property is renamed.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so derived classes can raise notifications for their own members. In Visual
        ''' Basic, RaiseEvent does nothing when no handler is attached, so no Nothing check is
        ''' needed. Handlers run synchronously before the setter returns.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This type follows the same pattern as RdAVSdC. It adds cancellation data in Annullato,
    ''' DataAnnullato and the Annulla user members, splits the user into creation and cancellation
    ''' pairs, and holds nested SoggettoLavoroSdC records in Soggetti.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PdASdC", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK.SdC"),  _
     System.SerializableAttribute()>  _
    Public Class PdASdC
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AnnullatoField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CodFiscaleField As String
        
        ''' <summary>
        ''' Unlike the other Date fields, this one is Nullable, so a missing or cleared value reads
        ''' as Nothing rather than Date.MinValue. Callers should test HasValue before using Value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataAnnullatoField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataCreazioneField As Date
        
        ''' <summary>
        ''' DataMarcatura is a plain Date, so it reads as Date.MinValue until something sets it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataMarcaturaField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DocumentiSensibiliField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HashField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdAziendaField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdPdVField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdSetupField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdUtenteAnnullaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdUtenteCreazioneField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsStorageField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PartitaIVAField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RagioneSocialeField As String
        
        ''' <summary>
        ''' Each element is a separate SoggettoLavoroSdC with its own PropertyChanged. This class
        ''' does not subscribe to them, so changes inside an element raise nothing on the parent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SoggettiField() As SoggettoLavoroSdC
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TipoHashField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UtenteAnnullaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UtenteCreazioneField As String
        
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
        Public Property Annullato() As Boolean
            Get
                Return Me.AnnullatoField
            End Get
            Set
                ' Annullato and DataAnnullato are set independently. Setting one does not change
                ' the other, so any rule tying them together must be kept by the caller.
                If (Me.AnnullatoField.Equals(value) <> true) Then
                    Me.AnnullatoField = value
                    Me.RaisePropertyChanged("Annullato")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CodFiscale() As String
            Get
                Return Me.CodFiscaleField
            End Get
            Set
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
                ' Nullable Equals compares emptiness first, then ticks. If the field is Nothing
                ' and value is Nothing, it returns True and nothing happens. If the field is
                ' Nothing and value has a date, it returns False and the event fires. If both hold
                ' the same ticks, it returns True even when Kind differs.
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
                If (Me.DataCreazioneField.Equals(value) <> true) Then
                    Me.DataCreazioneField = value
                    Me.RaisePropertyChanged("DataCreazione")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DataMarcatura() As Date
            Get
                Return Me.DataMarcaturaField
            End Get
            Set
                If (Me.DataMarcaturaField.Equals(value) <> true) Then
                    Me.DataMarcaturaField = value
                    Me.RaisePropertyChanged("DataMarcatura")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DocumentiSensibili() As Boolean
            Get
                Return Me.DocumentiSensibiliField
            End Get
            Set
                ' DocumentiSensibili is stored as received. Nothing in this class acts on the
                ' flag.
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
                If (Me.IdAziendaField.Equals(value) <> true) Then
                    Me.IdAziendaField = value
                    Me.RaisePropertyChanged("IdAzienda")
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
        Public Property IdUtenteAnnulla() As String
            Get
                Return Me.IdUtenteAnnullaField
            End Get
            Set
                ' IdUtenteAnnulla and UtenteAnnulla are separate members with separate checks, so
                ' a caller can update one without the other.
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
                If (Me.IsStorageField.Equals(value) <> true) Then
                    Me.IsStorageField = value
                    Me.RaisePropertyChanged("IsStorage")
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
        Public Property Soggetti() As SoggettoLavoroSdC()
            Get
                Return Me.SoggettiField
            End Get
            Set
                ' Replacing the Soggetti array notifies. Swapping, adding or editing elements
                ' inside the returned array does not, because the same array instance is shared
                ' with the caller.
                If (Object.ReferenceEquals(Me.SoggettiField, value) <> true) Then
                    Me.SoggettiField = value
                    Me.RaisePropertyChanged("Soggetti")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TipoHash() As String
            Get
                Return Me.TipoHashField
            End Get
            Set
                ' TipoHash and Hash are independent strings. Changing one neither checks nor
                ' updates the other.
                If (Object.ReferenceEquals(Me.TipoHashField, value) <> true) Then
                    Me.TipoHashField = value
                    Me.RaisePropertyChanged("TipoHash")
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
        ''' This event is separate from the events of the SoggettoLavoroSdC objects in Soggetti. A
        ''' listener that needs changes at both levels must subscribe to each object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This is the same synchronous raise as in RdAVSdC. A handler that throws stops the setter
        ''' after the field has already been stored.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the element type of PdASdC.Soggetti, and it holds no nested contract types. Each
    ''' element has its own ExtensionData, so unknown members survive a round trip for each element
    ''' separately.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SoggettoLavoroSdC", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK.SdC"),  _
     System.SerializableAttribute()>  _
    Public Class SoggettoLavoroSdC
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Per-element store for unrecognised elements, left out of formatter-based serialization
        ''' just like the parent's field.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CodiceFiscaleField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CognomeField As String
        
        ''' <summary>
        ''' Defaults to False when absent, so a missing element reads the same as an explicit False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FirmaRichiestaField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdSoggettoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MansioneField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NomeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PartitaIVAField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RuoloField As String
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                ' Stores the extension data without a change check or notification.
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CodiceFiscale() As String
            Get
                Return Me.CodiceFiscaleField
            End Get
            Set
                ' The wire name here is CodiceFiscale, while RdAVSdC and PdASdC use CodFiscale.
                ' Mapping code must copy between the two names explicitly, because no shared
                ' member links them.
                If (Object.ReferenceEquals(Me.CodiceFiscaleField, value) <> true) Then
                    Me.CodiceFiscaleField = value
                    Me.RaisePropertyChanged("CodiceFiscale")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Cognome() As String
            Get
                Return Me.CognomeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CognomeField, value) <> true) Then
                    Me.CognomeField = value
                    Me.RaisePropertyChanged("Cognome")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FirmaRichiesta() As Boolean
            Get
                Return Me.FirmaRichiestaField
            End Get
            Set
                ' The Boolean check skips re-assigning the same value, so toggling twice raises
                ' two events and leaves the field where it started.
                If (Me.FirmaRichiestaField.Equals(value) <> true) Then
                    Me.FirmaRichiestaField = value
                    Me.RaisePropertyChanged("FirmaRichiesta")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdSoggetto() As String
            Get
                Return Me.IdSoggettoField
            End Get
            Set
                ' IdSoggetto is compared by reference like the other strings. Nothing here checks
                ' that ids are unique within a Soggetti array.
                If (Object.ReferenceEquals(Me.IdSoggettoField, value) <> true) Then
                    Me.IdSoggettoField = value
                    Me.RaisePropertyChanged("IdSoggetto")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Mansione() As String
            Get
                Return Me.MansioneField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MansioneField, value) <> true) Then
                    Me.MansioneField = value
                    Me.RaisePropertyChanged("Mansione")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Nome() As String
            Get
                Return Me.NomeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NomeField, value) <> true) Then
                    Me.NomeField = value
                    Me.RaisePropertyChanged("Nome")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PartitaIVA() As String
            Get
                Return Me.PartitaIVAField
            End Get
            Set
                ' PartitaIVA appears with the same name in all three classes, but each copy is
                ' independent. Setting it on a parent does not reach its Soggetti elements.
                If (Object.ReferenceEquals(Me.PartitaIVAField, value) <> true) Then
                    Me.PartitaIVAField = value
                    Me.RaisePropertyChanged("PartitaIVA")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Ruolo() As String
            Get
                Return Me.RuoloField
            End Get
            Set
                If (Object.ReferenceEquals(Me.RuoloField, value) <> true) Then
                    Me.RuoloField = value
                    Me.RaisePropertyChanged("Ruolo")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Raised only by the setters of the DataMember properties, not by ExtensionData.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Subclasses can call this with any name. Only the names passed by the setters above are
        ''' guaranteed to match real properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
