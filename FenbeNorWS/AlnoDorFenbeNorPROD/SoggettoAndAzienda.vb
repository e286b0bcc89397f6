' Defines two serializable record types, SoggettoSdC and AziendaSdC, that carry a subject record
' and a company record through DataContractSerializer under fixed contract names. Each value lives
' in a private ...Field member and is reached only through a matching property. Each setter
' compares the new value with the stored one, assigns it only when they differ, and then calls
' RaisePropertyChanged, which fires PropertyChanged with the property name. ExtensionData keeps
' incoming members that have no property here, so they can be written back out. The two classes
' share no state, and AziendaSdC refers to subjects only through string ids that nothing in this
' code resolves.
Option Strict On
Option Explicit On


Namespace AlnoDorFenbeNorPROD
    
    ''' <summary>
    ''' DataContractAttribute fixes the wire name and XML namespace independently of the .NET class
    ''' name and namespace. Renaming the class or moving it out of AlnoDorFenbeNorPROD leaves the
    ''' contract unchanged, while editing Name or Namespace here breaks exchange with every peer
    ''' that uses SoggettoSdC. SerializableAttribute also opts the fields into runtime binary
    ''' serialization, which reads and writes the private fields directly and so bypasses the
    ''' setters and their notification. DebuggerStepThrough makes the debugger step over these
    ''' accessors.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SoggettoSdC", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK.SdC"),  _
     System.SerializableAttribute()>  _
    Public Class SoggettoSdC
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds members found in incoming data that match no DataMember of this class.
        ''' DataContractSerializer fills it on read and writes its contents back on write, so a
        ''' record passed through unchanged keeps members from a richer contract. NonSerialized
        ''' keeps it out of binary serialization, so on that path those unknown members are lost.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets binary deserialization accept a stream that lacks this field, leaving
        ''' the field at its default (Nothing for strings) instead of failing. Every backing field
        ''' except the extension data carries it, so a stream that holds only some of them still
        ''' loads.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CellulareField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CodiceFiscaleField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CognomeField As String
        
        ''' <summary>
        ''' Date is a value type, so before any assignment this holds Date.MinValue and never
        ''' Nothing. A record whose data omits this member therefore reads the same as one that
        ''' really carries that minimum date.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataCreazioneField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataModificaField As Date
        
        ''' <summary>
        ''' Defaults to False when the incoming data omits it, because the serializer then never
        ''' calls the setter. Nothing here ties this flag to PasswordFirmaAutomatica,
        ''' UrlServiceFirmaAutomatica or UserNameFirmaAutomatica: any of them can be set or left
        ''' Nothing whatever the flag says.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DelegaFirmaAutomaticaField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EMailField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EMailPECField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdUtenteCreazioneField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdUtenteModificaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NomeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PartitaIVAField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PartitaIVA_CodPaeseField As String
        
        ''' <summary>
        ''' Holds an independent string with the same reference-comparing setter as the other text
        ''' members. The PropertyChanged argument built for it carries only the property name, not
        ''' the value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PasswordFirmaAutomaticaField As String
        
        ''' <summary>
        ''' PasswordMarca, UrlServiceMarca and UserNameMarca are three separate members with no
        ''' check that they are filled together or in any order.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PasswordMarcaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RagioneSocialeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RuoloField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SoggettoCertificatoIdField As String
        
        ''' <summary>
        ''' This flag is not linked in code to which of Nome, Cognome or RagioneSociale is filled;
        ''' all of them can be set or left Nothing whatever its value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SoggettoGiuridicoField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TelefonoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UrlServiceFirmaAutomaticaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UrlServiceMarcaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserNameFirmaAutomaticaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserNameMarcaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UtenteCreazioneField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UtenteModificaField As String
        
        ''' <summary>
        ''' Implements IExtensibleDataObject so the serializer can get and set the unknown-member
        ''' bag. Browsable(False) hides it from property grids. Unlike every data property, its
        ''' setter assigns without comparing and raises no PropertyChanged, so replacing the bag
        ''' goes unnoticed by listeners.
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
        ''' DataMember without Name sets the XML element name to the property name, so renaming the
        ''' property renames the element on the wire. With no Order given on any member,
        ''' DataContractSerializer writes members alphabetically, an order the declarations here
        ''' already follow.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Cellulare() As String
            Get
                Return Me.CellulareField
            End Get
            Set
                ' Strings are compared by reference, not content. If the field holds Nothing,
                ' assigning Nothing is silent, and reassigning the very same instance is silent. A
                ' different instance with identical characters passes the test, however, so it is
                ' stored and raises PropertyChanged even though the text has not changed.
                If (Object.ReferenceEquals(Me.CellulareField, value) <> true) Then
                    ' The field is written before notification, so a handler that reads Cellulare
                    ' inside PropertyChanged already sees the new value.
                    Me.CellulareField = value
                    ' The literal must match the property name exactly, because listeners such as
                    ' data bindings look properties up by this string. Renaming the property
                    ' without updating the literal leaves them waiting on a name that no longer
                    ' exists.
                    Me.RaisePropertyChanged("Cellulare")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CodiceFiscale() As String
            Get
                Return Me.CodiceFiscaleField
            End Get
            Set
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
        Public Property DataCreazione() As Date
            Get
                Return Me.DataCreazioneField
            End Get
            Set
                ' Date.Equals compares ticks and ignores Kind. Assigning an instant whose ticks
                ' equal the stored ones but whose Kind differs counts as unchanged: neither the
                ' field nor its Kind is updated, and no event fires.
                If (Me.DataCreazioneField.Equals(value) <> true) Then
                    Me.DataCreazioneField = value
                    Me.RaisePropertyChanged("DataCreazione")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DataModifica() As Date
            Get
                Return Me.DataModificaField
            End Get
            Set
                If (Me.DataModificaField.Equals(value) <> true) Then
                    Me.DataModificaField = value
                    Me.RaisePropertyChanged("DataModifica")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DelegaFirmaAutomatica() As Boolean
            Get
                Return Me.DelegaFirmaAutomaticaField
            End Get
            Set
                ' Boolean.Equals compares values, so only a real flip stores and notifies.
                ' Assigning True twice to a new instance raises the event once; assigning False
                ' first raises nothing, since False is already the default.
                If (Me.DelegaFirmaAutomaticaField.Equals(value) <> true) Then
                    Me.DelegaFirmaAutomaticaField = value
                    Me.RaisePropertyChanged("DelegaFirmaAutomatica")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EMail() As String
            Get
                Return Me.EMailField
            End Get
            Set
                If (Object.ReferenceEquals(Me.EMailField, value) <> true) Then
                    Me.EMailField = value
                    Me.RaisePropertyChanged("EMail")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EMailPEC() As String
            Get
                Return Me.EMailPECField
            End Get
            Set
                If (Object.ReferenceEquals(Me.EMailPECField, value) <> true) Then
                    Me.EMailPECField = value
                    Me.RaisePropertyChanged("EMailPEC")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Id() As String
            Get
                Return Me.IdField
            End Get
            Set
                ' Id is a free string. This setter checks no format, length or uniqueness and
                ' accepts Nothing like any other value.
                If (Object.ReferenceEquals(Me.IdField, value) <> true) Then
                    Me.IdField = value
                    Me.RaisePropertyChanged("Id")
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
        Public Property IdUtenteModifica() As String
            Get
                Return Me.IdUtenteModificaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IdUtenteModificaField, value) <> true) Then
                    Me.IdUtenteModificaField = value
                    Me.RaisePropertyChanged("IdUtenteModifica")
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
                ' PartitaIVA and PartitaIVA_CodPaese are independent. Setting one neither changes
                ' nor validates the other, and each raises its own notification.
                If (Object.ReferenceEquals(Me.PartitaIVAField, value) <> true) Then
                    Me.PartitaIVAField = value
                    Me.RaisePropertyChanged("PartitaIVA")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PartitaIVA_CodPaese() As String
            Get
                Return Me.PartitaIVA_CodPaeseField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PartitaIVA_CodPaeseField, value) <> true) Then
                    Me.PartitaIVA_CodPaeseField = value
                    Me.RaisePropertyChanged("PartitaIVA_CodPaese")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PasswordFirmaAutomatica() As String
            Get
                Return Me.PasswordFirmaAutomaticaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PasswordFirmaAutomaticaField, value) <> true) Then
                    Me.PasswordFirmaAutomaticaField = value
                    Me.RaisePropertyChanged("PasswordFirmaAutomatica")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PasswordMarca() As String
            Get
                Return Me.PasswordMarcaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PasswordMarcaField, value) <> true) Then
                    Me.PasswordMarcaField = value
                    Me.RaisePropertyChanged("PasswordMarca")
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SoggettoCertificatoId() As String
            Get
                Return Me.SoggettoCertificatoIdField
            End Get
            Set
                ' Stored as a plain string id. Nothing in this class loads or checks the record it
                ' names.
                If (Object.ReferenceEquals(Me.SoggettoCertificatoIdField, value) <> true) Then
                    Me.SoggettoCertificatoIdField = value
                    Me.RaisePropertyChanged("SoggettoCertificatoId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SoggettoGiuridico() As Boolean
            Get
                Return Me.SoggettoGiuridicoField
            End Get
            Set
                ' Value comparison as for DelegaFirmaAutomatica: a new instance already reads
                ' False, so only assigning True stores a change and notifies.
                If (Me.SoggettoGiuridicoField.Equals(value) <> true) Then
                    Me.SoggettoGiuridicoField = value
                    Me.RaisePropertyChanged("SoggettoGiuridico")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Telefono() As String
            Get
                Return Me.TelefonoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TelefonoField, value) <> true) Then
                    Me.TelefonoField = value
                    Me.RaisePropertyChanged("Telefono")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UrlServiceFirmaAutomatica() As String
            Get
                Return Me.UrlServiceFirmaAutomaticaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UrlServiceFirmaAutomaticaField, value) <> true) Then
                    Me.UrlServiceFirmaAutomaticaField = value
                    Me.RaisePropertyChanged("UrlServiceFirmaAutomatica")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UrlServiceMarca() As String
            Get
                Return Me.UrlServiceMarcaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UrlServiceMarcaField, value) <> true) Then
                    Me.UrlServiceMarcaField = value
                    Me.RaisePropertyChanged("UrlServiceMarca")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UserNameFirmaAutomatica() As String
            Get
                Return Me.UserNameFirmaAutomaticaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UserNameFirmaAutomaticaField, value) <> true) Then
                    Me.UserNameFirmaAutomaticaField = value
                    Me.RaisePropertyChanged("UserNameFirmaAutomatica")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UserNameMarca() As String
            Get
                Return Me.UserNameMarcaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UserNameMarcaField, value) <> true) Then
                    Me.UserNameMarcaField = value
                    Me.RaisePropertyChanged("UserNameMarca")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UtenteCreazione() As String
            Get
                Return Me.UtenteCreazioneField
            End Get
            Set
                ' UtenteCreazione, IdUtenteCreazione and DataCreazione are set separately. Nothing
                ' fills one from another or stamps the date when the others change; the same holds
                ' for the ...Modifica trio.
                If (Object.ReferenceEquals(Me.UtenteCreazioneField, value) <> true) Then
                    Me.UtenteCreazioneField = value
                    Me.RaisePropertyChanged("UtenteCreazione")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UtenteModifica() As String
            Get
                Return Me.UtenteModificaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UtenteModificaField, value) <> true) Then
                    Me.UtenteModificaField = value
                    Me.RaisePropertyChanged("UtenteModifica")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The subscriber list is held per instance, so listeners attached to one record never see
        ''' changes on another. RaiseEvent does nothing when no handler is attached, which is the
        ''' case while the serializer is filling a freshly created object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so a derived class can notify for members of its own. Handlers run
        ''' synchronously before the setter returns. Since every setter stores its field first, an
        ''' exception thrown by a handler surfaces from the property assignment with the new value
        ''' already in place.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is built on each call. The sender is Me, so a handler
            ' shared by several records can tell which one changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<summary>
    '''Classe di transferimento dati SdC della azienda
    '''</summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AziendaSdC", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK.SdC"),  _
     System.SerializableAttribute()>  _
    Public Class AziendaSdC
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Plays the same role as in SoggettoSdC, but for the AziendaSdC contract: unknown incoming
        ''' members are kept here and written back by DataContractSerializer, and binary
        ''' serialization drops them.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' As in SoggettoSdC, every field below carries OptionalField, so a binary stream missing
        ''' any of them loads with that field at its type default.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CodiceFiscaleField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CodiceIPAField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataCreazioneField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataModificaField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As String
        
        ''' <summary>
        ''' Unlike the string Id, this is an Integer that starts at 0, and its setter compares by
        ''' value. Assigning 0 to a new instance therefore stores nothing and raises nothing, while
        ''' assigning 0 after 42 raises the event.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdAziendaField As Integer
        
        ''' <summary>
        ''' The setter accepts a string of any length, or Nothing. No length or format is enforced
        ''' here.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdSetupField As String
        
        ''' <summary>
        ''' Like the other IdSoggetto... members, this holds a plain string id. The class neither
        ''' loads nor cross-checks the subjects these ids name, and one id may appear in several of
        ''' them.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdSoggettoFirmaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdSoggettoFirmaDocField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdSoggettoOperatoreField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdSoggettoRdCField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdSoggettoRespSdCField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdStorageField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdUtenteCreazioneField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdUtenteModificaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdWebhookEndpointField As String
        
        ''' <summary>
        ''' Nothing means no value was supplied. This class never substitutes a size of its own, so
        ''' a caller that needs a number must handle the empty case.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PageSizeDocKBField As System.Nullable(Of Integer)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PartitaIVAField As String
        
        ''' <summary>
        ''' Starts as Nothing like every string field here. No country code is filled in by this
        ''' class, whatever a caller later assumes.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PartitaIVA_CodPaeseField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RagioneSocialeField As String
        
        ''' <summary>
        ''' The two RdV generation dates are independent nullable values. Nothing enforces that
        ''' either is set, or that the end date falls after the start date.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RdVDataFineGenerazField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RdVDataInizioGenerazField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RdVErroreGenerazField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RdVIndirizzoMailField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RdVIntervalloGenerazField As String
        
        ''' <summary>
        ''' Stored independently of RdVIndirizzoMail, so True can coexist with an address that is
        ''' Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RdVInviaMailField As Boolean
        
        ''' <summary>
        ''' An Integer starting at 0. This class accepts any value, negative ones included, and
        ''' interprets none of them.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RdVNumMaxPacchettiField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RdVStatoOperazioneField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UtenteCreazioneField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UtenteModificaField As String
        
        ''' <summary>
        ''' Same unknown-member bag as SoggettoSdC.ExtensionData. Its setter assigns without
        ''' comparing or notifying.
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
        ''' Codice Fiscale Identificativo Fiscale Italiano per la fatturazione
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CodiceFiscale() As String
            Get
                Return Me.CodiceFiscaleField
            End Get
            Set
                ' Reference test again: if the field holds a string and an equal string read from
                ' elsewhere is assigned, the two are usually different instances, so the new one
                ' is stored and PropertyChanged fires with no change in content.
                If (Object.ReferenceEquals(Me.CodiceFiscaleField, value) <> true) Then
                    Me.CodiceFiscaleField = value
                    Me.RaisePropertyChanged("CodiceFiscale")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Codice IPA univoco ente PA obbligatorio per la fatturazione della PA alle aziende (ed eventualmente ad altre PA). (non compreso) 
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CodiceIPA() As String
            Get
                Return Me.CodiceIPAField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CodiceIPAField, value) <> true) Then
                    Me.CodiceIPAField = value
                    Me.RaisePropertyChanged("CodiceIPA")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DataCreazione() As Date
            Get
                Return Me.DataCreazioneField
            End Get
            Set
                ' Ticks-only comparison, as in SoggettoSdC: a value differing from the stored one
                ' only in Kind is discarded without notification.
                If (Me.DataCreazioneField.Equals(value) <> true) Then
                    Me.DataCreazioneField = value
                    Me.RaisePropertyChanged("DataCreazione")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DataModifica() As Date
            Get
                Return Me.DataModificaField
            End Get
            Set
                If (Me.DataModificaField.Equals(value) <> true) Then
                    Me.DataModificaField = value
                    Me.RaisePropertyChanged("DataModifica")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Id univoca che identifica l'azienda in SdC
        ''' </summary>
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
        
        ''' <summary>
        ''' Id Azienda (codice numerico assegnato da InfoCert durante l'attivazione).
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdAzienda() As Integer
            Get
                Return Me.IdAziendaField
            End Get
            Set
                ' For example, a new instance holds 0. Assigning 7 differs, so 7 is stored and
                ' "IdAzienda" is raised; assigning 7 again compares equal and does nothing.
                If (Me.IdAziendaField.Equals(value) <> true) Then
                    Me.IdAziendaField = value
                    Me.RaisePropertyChanged("IdAzienda")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Codice Setup assegnato (codice stringa di 18 caratteri) 
        ''' </summary>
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
        
        ''' <summary>
        ''' riferimento alla persona fisica che ha firmato prima "l'Attestato di versamento" e poi "l'Attestato di conservazione"
        ''' </summary>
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
        
        ''' <summary>
        ''' riferimento alla persona fisica o giuridica che ha firmato i documenti
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdSoggettoFirmaDoc() As String
            Get
                Return Me.IdSoggettoFirmaDocField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IdSoggettoFirmaDocField, value) <> true) Then
                    Me.IdSoggettoFirmaDocField = value
                    Me.RaisePropertyChanged("IdSoggettoFirmaDoc")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Soggetto che ha compilato il setup 
        ''' (obbligatorietà solo per versamenti da anni fino al 2014 compreso)
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdSoggettoOperatore() As String
            Get
                Return Me.IdSoggettoOperatoreField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IdSoggettoOperatoreField, value) <> true) Then
                    Me.IdSoggettoOperatoreField = value
                    Me.RaisePropertyChanged("IdSoggettoOperatore")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdSoggettoRdC() As String
            Get
                Return Me.IdSoggettoRdCField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IdSoggettoRdCField, value) <> true) Then
                    Me.IdSoggettoRdCField = value
                    Me.RaisePropertyChanged("IdSoggettoRdC")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Soggetto per eventuali note e messaggi inviati via posta allo SdC. 
        ''' (obbligatorietà solo per versamenti da anni fino al 2014 compreso)
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdSoggettoRespSdC() As String
            Get
                Return Me.IdSoggettoRespSdCField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IdSoggettoRespSdCField, value) <> true) Then
                    Me.IdSoggettoRespSdCField = value
                    Me.RaisePropertyChanged("IdSoggettoRespSdC")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdStorage() As String
            Get
                Return Me.IdStorageField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IdStorageField, value) <> true) Then
                    Me.IdStorageField = value
                    Me.RaisePropertyChanged("IdStorage")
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
        Public Property IdUtenteModifica() As String
            Get
                Return Me.IdUtenteModificaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IdUtenteModificaField, value) <> true) Then
                    Me.IdUtenteModificaField = value
                    Me.RaisePropertyChanged("IdUtenteModifica")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Id Webhook legato all'azienda
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdWebhookEndpoint() As String
            Get
                Return Me.IdWebhookEndpointField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IdWebhookEndpointField, value) <> true) Then
                    Me.IdWebhookEndpointField = value
                    Me.RaisePropertyChanged("IdWebhookEndpoint")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Misura massima paginazione (Kb). Se il doc supera questa dimensione, viene splittato in pagine. Se null, usare la dimensione indicata nella configurazione del Nodo/Maxcall.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PageSizeDocKB() As System.Nullable(Of Integer)
            Get
                Return Me.PageSizeDocKBField
            End Get
            Set
                ' Nullable.Equals treats two Nothings as equal, so clearing an already empty value
                ' is silent. Starting from Nothing, assigning 512 differs and raises; assigning
                ' 512 again is silent; assigning 256 then raises; assigning Nothing then differs
                ' and raises.
                If (Me.PageSizeDocKBField.Equals(value) <> true) Then
                    Me.PageSizeDocKBField = value
                    Me.RaisePropertyChanged("PageSizeDocKB")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Partita IVA
        ''' </summary>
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
        
        ''' <summary>
        ''' Paese di rilascio della partita IVA (default: IT)
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PartitaIVA_CodPaese() As String
            Get
                Return Me.PartitaIVA_CodPaeseField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PartitaIVA_CodPaeseField, value) <> true) Then
                    Me.PartitaIVA_CodPaeseField = value
                    Me.RaisePropertyChanged("PartitaIVA_CodPaese")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Ragione Sociale
        ''' </summary>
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
        
        ''' <summary>
        ''' Data/Ora di fine generazione Rapporto di Versamento 
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RdVDataFineGeneraz() As System.Nullable(Of Date)
            Get
                Return Me.RdVDataFineGenerazField
            End Get
            Set
                ' For Nullable(Of Date), equality first needs both values to be empty or both
                ' present. Two present dates are then compared by ticks only, so a change of Kind
                ' alone is again ignored.
                If (Me.RdVDataFineGenerazField.Equals(value) <> true) Then
                    Me.RdVDataFineGenerazField = value
                    Me.RaisePropertyChanged("RdVDataFineGeneraz")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Data/Ora di inizio generazione Rapporto di Versamento
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RdVDataInizioGeneraz() As System.Nullable(Of Date)
            Get
                Return Me.RdVDataInizioGenerazField
            End Get
            Set
                If (Me.RdVDataInizioGenerazField.Equals(value) <> true) Then
                    Me.RdVDataInizioGenerazField = value
                    Me.RaisePropertyChanged("RdVDataInizioGeneraz")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Errore generazione ultimo Rapporto di Versamento
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RdVErroreGeneraz() As String
            Get
                Return Me.RdVErroreGenerazField
            End Get
            Set
                ' Uses the same reference test as the other strings. Writing the same error text
                ' twice from separately built strings raises the event twice.
                If (Object.ReferenceEquals(Me.RdVErroreGenerazField, value) <> true) Then
                    Me.RdVErroreGenerazField = value
                    Me.RaisePropertyChanged("RdVErroreGeneraz")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Indirizzo mail invio Rapporto di Versamento
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RdVIndirizzoMail() As String
            Get
                Return Me.RdVIndirizzoMailField
            End Get
            Set
                If (Object.ReferenceEquals(Me.RdVIndirizzoMailField, value) <> true) Then
                    Me.RdVIndirizzoMailField = value
                    Me.RaisePropertyChanged("RdVIndirizzoMail")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Intervallo generazione Rapporto di Versamento
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RdVIntervalloGeneraz() As String
            Get
                Return Me.RdVIntervalloGenerazField
            End Get
            Set
                If (Object.ReferenceEquals(Me.RdVIntervalloGenerazField, value) <> true) Then
                    Me.RdVIntervalloGenerazField = value
                    Me.RaisePropertyChanged("RdVIntervalloGeneraz")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Spedizione Rapporto di Versamento abilitata?
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RdVInviaMail() As Boolean
            Get
                Return Me.RdVInviaMailField
            End Get
            Set
                ' Value comparison: starting from the default False, assigning True stores and
                ' notifies once, and later assignments of True are silent.
                If (Me.RdVInviaMailField.Equals(value) <> true) Then
                    Me.RdVInviaMailField = value
                    Me.RaisePropertyChanged("RdVInviaMail")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Numero massimo di pacchetti per giorno per generare il Rapporto di Versamento. Se negativo non vengono effettuate verifiche (compreso)
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RdVNumMaxPacchetti() As Integer
            Get
                Return Me.RdVNumMaxPacchettiField
            End Get
            Set
                ' Value comparison from the default 0: assigning -1 stores and notifies, and
                ' assigning -1 again does nothing. No range is checked, so any Integer is kept as
                ' given.
                If (Me.RdVNumMaxPacchettiField.Equals(value) <> true) Then
                    Me.RdVNumMaxPacchettiField = value
                    Me.RaisePropertyChanged("RdVNumMaxPacchetti")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Stato processamento ultimo Rapporto di Versamento
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RdVStatoOperazione() As String
            Get
                Return Me.RdVStatoOperazioneField
            End Get
            Set
                If (Object.ReferenceEquals(Me.RdVStatoOperazioneField, value) <> true) Then
                    Me.RdVStatoOperazioneField = value
                    Me.RaisePropertyChanged("RdVStatoOperazione")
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UtenteModifica() As String
            Get
                Return Me.UtenteModificaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UtenteModificaField, value) <> true) Then
                    Me.UtenteModificaField = value
                    Me.RaisePropertyChanged("UtenteModifica")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This event is separate from SoggettoSdC's, and its handlers see only changes to
        ''' AziendaSdC members.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every AziendaSdC setter calls this after storing its field. A derived class may call it
        ''' for its own members, passing the exact property name that listeners expect.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
