' Four data-contract classes hold plain values (dates, strings, flags, integer ids and arrays) so
' that the DataContractSerializer can exchange them, by element name, under the contract name and
' namespace fixed on each class. Each value lives in a private field and is reached through a
' DataMember property. Every setter compares the incoming value with the stored one and, only when
' they differ, stores it and then calls RaisePropertyChanged with the property's own name, so
' bound listeners hear once per real change. Members the serializer reads but the class does not
' declare are kept in ExtensionData and written back on output, so they survive a round trip.
Option Strict Off
Option Explicit On

Imports System
Imports System.Runtime.Serialization

Namespace AlnoDorFenbeNorPROD
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="LavoroSdC", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK.SdC"),  _
     System.SerializableAttribute()>  _
    Partial Public Class LavoroSdC
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Formatters that honor SerializableAttribute skip this field. Only the data contract
        ''' serializer fills it, through the ExtensionData property, so unknown members survive a
        ''' data contract round trip but not a binary one.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets a formatter that honors SerializableAttribute read a stream that
        ''' lacks this field without throwing. The field then keeps the Date default of midnight on
        ''' 1 January of year 1, and the data contract serializer leaves it at that default when the
        ''' element is absent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataCreazioneField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataModificaField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DescrizioneField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FilterQueryField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As String
        
        ''' <summary>
        ''' An absent element leaves this at 0, so callers cannot tell a missing IdAzienda from an
        ''' explicit 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdAziendaField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdSetupField As String
        
        ''' <summary>
        ''' The field holds the array reference itself. The getter hands out that same array, so
        ''' writing to its elements changes this object without passing through the setter or
        ''' raising PropertyChanged.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdTipologieField() As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdUtenteCreazioneField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdUtenteModificaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ImprontaPreField As Boolean
        
        ''' <summary>
        ''' Unlike DataCreazioneField, this Nullable field can be Nothing, so "no date" stays
        ''' distinct from the Date default. PdADataInizioGenerazField below follows the same rule.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PdADataFineGenerazField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PdADataInizioGenerazField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PdAErroreGenerazField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PdAIntervalloGenerazField As String
        
        ''' <summary>
        ''' As with IdAziendaField, an absent value reads back as 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PdANumMaxPacchettiField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PdAStatoOperazioneField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RagioneSocialeField As String
        
        ''' <summary>
        ''' Like IdTipologieField, this field stores and returns the caller's array reference rather
        ''' than a copy made here.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SoggettiField() As SoggettoLavoroSdC
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UtenteCreazioneField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UtenteModificaField As String
        
        ''' <summary>
        ''' ExtensionData is hidden from property grids and is not a DataMember. The serializer
        ''' reads and writes it through IExtensibleDataObject, and its setter stores without any
        ''' change check or event.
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
        ''' A DataMember with no Name takes the property name as its element name. With no Order
        ''' set, the serializer writes members in alphabetical order, which the declarations here
        ''' already follow.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DataCreazione() As Date
            Get
                Return Me.DataCreazioneField
            End Get
            Set
                ' Date.Equals compares ticks only, not Kind. Example: stored 2020-01-01 00:00
                ' Local, new value 2020-01-01 00:00 Utc gives equal ticks, so nothing is stored
                ' and no event fires, and the stored Kind stays Local.
                If (Me.DataCreazioneField.Equals(value) <> true) Then
                    Me.DataCreazioneField = value
                    ' The event is raised after the field is written, so a handler that reads
                    ' DataCreazione sees the new value.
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
                ' Same tick comparison as DataCreazione. Assigning the value already held is a
                ' no-op with no event.
                If (Me.DataModificaField.Equals(value) <> true) Then
                    Me.DataModificaField = value
                    Me.RaisePropertyChanged("DataModifica")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Descrizione() As String
            Get
                Return Me.DescrizioneField
            End Get
            Set
                ' Strings are compared by reference, not by text. Stored "abc" and a separately
                ' built "abc" are different objects, so the value is stored and the event fires.
                ' Nothing to Nothing is equal and silent, while Nothing to "" differs and fires.
                If (Object.ReferenceEquals(Me.DescrizioneField, value) <> true) Then
                    Me.DescrizioneField = value
                    Me.RaisePropertyChanged("Descrizione")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FilterQuery() As String
            Get
                Return Me.FilterQueryField
            End Get
            Set
                ' Reference comparison as for Descrizione. Handing over the very same string
                ' instance raises nothing.
                If (Object.ReferenceEquals(Me.FilterQueryField, value) <> true) Then
                    Me.FilterQueryField = value
                    Me.RaisePropertyChanged("FilterQuery")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Id() As String
            Get
                Return Me.IdField
            End Get
            Set
                ' Same reference rule. Id is a string here, unlike the Integer IdAzienda, so
                ' Nothing is a possible value.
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
                ' Integer.Equals compares values. Example: 5 then 5 gives no event, and 5 then 6
                ' stores 6 and fires "IdAzienda".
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
        Public Property IdTipologie() As Long()
            Get
                Return Me.IdTipologieField
            End Get
            Set
                ' Only the array reference is compared. A new array with the same items counts as
                ' a change and fires the event. Editing an element of the held array never reaches
                ' this setter.
                If (Object.ReferenceEquals(Me.IdTipologieField, value) <> true) Then
                    Me.IdTipologieField = value
                    Me.RaisePropertyChanged("IdTipologie")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdUtenteCreazione() As String
            Get
                Return Me.IdUtenteCreazioneField
            End Get
            Set
                ' Reference comparison, as for the other string members.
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
        Public Property ImprontaPre() As Boolean
            Get
                Return Me.ImprontaPreField
            End Get
            Set
                ' Boolean comparison, so only a flip from False to True or back stores the value
                ' and fires the event.
                If (Me.ImprontaPreField.Equals(value) <> true) Then
                    Me.ImprontaPreField = value
                    Me.RaisePropertyChanged("ImprontaPre")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PdADataFineGeneraz() As System.Nullable(Of Date)
            Get
                Return Me.PdADataFineGenerazField
            End Get
            Set
                ' Nullable Equals treats two Nothing values as equal and Nothing against a date as
                ' different. Two dates are compared by ticks, as for DataCreazione. Example:
                ' Nothing to Nothing stays silent, while Nothing to a date stores it and fires.
                If (Me.PdADataFineGenerazField.Equals(value) <> true) Then
                    Me.PdADataFineGenerazField = value
                    Me.RaisePropertyChanged("PdADataFineGeneraz")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PdADataInizioGeneraz() As System.Nullable(Of Date)
            Get
                Return Me.PdADataInizioGenerazField
            End Get
            Set
                ' Same Nullable rule as PdADataFineGeneraz. No check here ties the start date to
                ' the end date, so either can be set alone or in any order.
                If (Me.PdADataInizioGenerazField.Equals(value) <> true) Then
                    Me.PdADataInizioGenerazField = value
                    Me.RaisePropertyChanged("PdADataInizioGeneraz")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PdAErroreGeneraz() As String
            Get
                Return Me.PdAErroreGenerazField
            End Get
            Set
                ' Reference comparison. The value is stored as given, with no trimming or
                ' validation here.
                If (Object.ReferenceEquals(Me.PdAErroreGenerazField, value) <> true) Then
                    Me.PdAErroreGenerazField = value
                    Me.RaisePropertyChanged("PdAErroreGeneraz")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PdAIntervalloGeneraz() As String
            Get
                Return Me.PdAIntervalloGenerazField
            End Get
            Set
                ' PdAIntervalloGeneraz is kept as free text. Nothing in this class parses it or
                ' checks it against the two PdA date fields.
                If (Object.ReferenceEquals(Me.PdAIntervalloGenerazField, value) <> true) Then
                    Me.PdAIntervalloGenerazField = value
                    Me.RaisePropertyChanged("PdAIntervalloGeneraz")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PdANumMaxPacchetti() As Integer
            Get
                Return Me.PdANumMaxPacchettiField
            End Get
            Set
                ' Integer comparison as for IdAzienda. Any Integer, including 0 or a negative
                ' value, is accepted unchecked.
                If (Me.PdANumMaxPacchettiField.Equals(value) <> true) Then
                    Me.PdANumMaxPacchettiField = value
                    Me.RaisePropertyChanged("PdANumMaxPacchetti")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PdAStatoOperazione() As String
            Get
                Return Me.PdAStatoOperazioneField
            End Get
            Set
                ' Reference comparison. The text is stored verbatim with no list of allowed states
                ' enforced here.
                If (Object.ReferenceEquals(Me.PdAStatoOperazioneField, value) <> true) Then
                    Me.PdAStatoOperazioneField = value
                    Me.RaisePropertyChanged("PdAStatoOperazione")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RagioneSociale() As String
            Get
                Return Me.RagioneSocialeField
            End Get
            Set
                ' Reference comparison, as for the other string members.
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
                ' Same reference-only comparison as IdTipologie. Swapping in a new array fires the
                ' event, while mutating the held array does not.
                If (Object.ReferenceEquals(Me.SoggettiField, value) <> true) Then
                    Me.SoggettiField = value
                    Me.RaisePropertyChanged("Soggetti")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UtenteCreazione() As String
            Get
                Return Me.UtenteCreazioneField
            End Get
            Set
                ' Reference comparison. UtenteCreazione and IdUtenteCreazione are independent
                ' members, and setting one never updates the other.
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
                ' Reference comparison. As with the creation pair, UtenteModifica and
                ' IdUtenteModifica are set separately.
                If (Object.ReferenceEquals(Me.UtenteModificaField, value) <> true) Then
                    Me.UtenteModificaField = value
                    Me.RaisePropertyChanged("UtenteModifica")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' With no handler attached, RaiseEvent in Visual Basic does nothing, so every setter works
        ''' on an object that nobody observes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so subclasses can raise the event too. The string must match the property
        ''' name exactly, because bindings match on it and a misspelled name leaves listeners stale
        ''' without any error.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="WebhookEndpointSdC", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK.SdC"),  _
     System.SerializableAttribute()>  _
    Partial Public Class WebhookEndpointSdC
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Excluded from SerializableAttribute-based formatters, as in LavoroSdC. Unknown members
        ''' survive only a data contract round trip.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' ApiKey is a plain string field, serialized like every other DataMember and kept in
        ''' memory as given. Nothing in this class transforms it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ApiKeyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CertificateNameField As String
        
        ''' <summary>
        ''' Absent in the input, this keeps the Date default. Unlike the Nullable dates in
        ''' LavoroSdC, "no date" cannot be told apart here.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CreationDateField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CreationUserField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CreationUserIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DescriptionField As String
        
        ''' <summary>
        ''' DisabledField and SuspendedField are separate flags. No code here links them, so any
        ''' combination of the two can be stored.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DisabledField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LastEditDateField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LastEditUserField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LastEditUserIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PluginClassNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PluginNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SuspendedField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UrlEndpointField As String
        
        ''' <summary>
        ''' Hidden from property grids. The serializer stores unknown elements here through
        ''' IExtensibleDataObject, and its setter has no change check or event.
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
        Public Property ApiKey() As String
            Get
                Return Me.ApiKeyField
            End Get
            Set
                ' Strings are compared by reference. A separately built string with the same text
                ' still counts as a change and fires "ApiKey".
                If (Object.ReferenceEquals(Me.ApiKeyField, value) <> true) Then
                    Me.ApiKeyField = value
                    Me.RaisePropertyChanged("ApiKey")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CertificateName() As String
            Get
                Return Me.CertificateNameField
            End Get
            Set
                ' Reference comparison, as for ApiKey. The name is stored as text only, and
                ' nothing here resolves it.
                If (Object.ReferenceEquals(Me.CertificateNameField, value) <> true) Then
                    Me.CertificateNameField = value
                    Me.RaisePropertyChanged("CertificateName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CreationDate() As Date
            Get
                Return Me.CreationDateField
            End Get
            Set
                ' Date.Equals compares ticks and ignores Kind, so a value differing from the
                ' stored one only in Kind is dropped without an event.
                If (Me.CreationDateField.Equals(value) <> true) Then
                    Me.CreationDateField = value
                    Me.RaisePropertyChanged("CreationDate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CreationUser() As String
            Get
                Return Me.CreationUserField
            End Get
            Set
                ' Reference comparison. CreationUser and CreationUserId are independent members.
                If (Object.ReferenceEquals(Me.CreationUserField, value) <> true) Then
                    Me.CreationUserField = value
                    Me.RaisePropertyChanged("CreationUser")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CreationUserId() As String
            Get
                Return Me.CreationUserIdField
            End Get
            Set
                ' Reference comparison, as for the other string members.
                If (Object.ReferenceEquals(Me.CreationUserIdField, value) <> true) Then
                    Me.CreationUserIdField = value
                    Me.RaisePropertyChanged("CreationUserId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Description() As String
            Get
                Return Me.DescriptionField
            End Get
            Set
                ' Reference comparison. Description is stored as given.
                If (Object.ReferenceEquals(Me.DescriptionField, value) <> true) Then
                    Me.DescriptionField = value
                    Me.RaisePropertyChanged("Description")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Disabled() As Boolean
            Get
                Return Me.DisabledField
            End Get
            Set
                ' Boolean comparison, so the event fires only when the flag actually flips.
                If (Me.DisabledField.Equals(value) <> true) Then
                    Me.DisabledField = value
                    Me.RaisePropertyChanged("Disabled")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Id() As String
            Get
                Return Me.IdField
            End Get
            Set
                ' Id is a string compared by reference. Nothing here enforces uniqueness or a
                ' format.
                If (Object.ReferenceEquals(Me.IdField, value) <> true) Then
                    Me.IdField = value
                    Me.RaisePropertyChanged("Id")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LastEditDate() As Date
            Get
                Return Me.LastEditDateField
            End Get
            Set
                ' Same tick comparison as CreationDate. Nothing checks that LastEditDate falls on
                ' or after CreationDate.
                If (Me.LastEditDateField.Equals(value) <> true) Then
                    Me.LastEditDateField = value
                    Me.RaisePropertyChanged("LastEditDate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LastEditUser() As String
            Get
                Return Me.LastEditUserField
            End Get
            Set
                ' Reference comparison. LastEditUser is set independently of LastEditUserId.
                If (Object.ReferenceEquals(Me.LastEditUserField, value) <> true) Then
                    Me.LastEditUserField = value
                    Me.RaisePropertyChanged("LastEditUser")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LastEditUserId() As String
            Get
                Return Me.LastEditUserIdField
            End Get
            Set
                ' Reference comparison, as for the other string members.
                If (Object.ReferenceEquals(Me.LastEditUserIdField, value) <> true) Then
                    Me.LastEditUserIdField = value
                    Me.RaisePropertyChanged("LastEditUserId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Name() As String
            Get
                Return Me.NameField
            End Get
            Set
                ' Reference comparison. Name is stored as given.
                If (Object.ReferenceEquals(Me.NameField, value) <> true) Then
                    Me.NameField = value
                    Me.RaisePropertyChanged("Name")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PluginClassName() As String
            Get
                Return Me.PluginClassNameField
            End Get
            Set
                ' PluginClassName is stored as text only. This class never loads or checks it.
                If (Object.ReferenceEquals(Me.PluginClassNameField, value) <> true) Then
                    Me.PluginClassNameField = value
                    Me.RaisePropertyChanged("PluginClassName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PluginName() As String
            Get
                Return Me.PluginNameField
            End Get
            Set
                ' Reference comparison. PluginName and PluginClassName are set independently.
                If (Object.ReferenceEquals(Me.PluginNameField, value) <> true) Then
                    Me.PluginNameField = value
                    Me.RaisePropertyChanged("PluginName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Suspended() As Boolean
            Get
                Return Me.SuspendedField
            End Get
            Set
                ' Boolean comparison, so the event fires only when the value actually flips,
                ' independent of Disabled.
                If (Me.SuspendedField.Equals(value) <> true) Then
                    Me.SuspendedField = value
                    Me.RaisePropertyChanged("Suspended")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UrlEndpoint() As String
            Get
                Return Me.UrlEndpointField
            End Get
            Set
                ' The endpoint is kept as a string, so nothing here checks that it parses as a
                ' URI.
                If (Object.ReferenceEquals(Me.UrlEndpointField, value) <> true) Then
                    Me.UrlEndpointField = value
                    Me.RaisePropertyChanged("UrlEndpoint")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' With no handler attached, RaiseEvent does nothing.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each setter calls this after storing, so a handler that reads the named property sees
        ''' the new value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="RelevantDocumentSdC", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK.SdC"),  _
     System.SerializableAttribute()>  _
    Partial Public Class RelevantDocumentSdC
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Excluded from SerializableAttribute-based formatters, as in the other classes.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DescriptionField As String
        
        ''' <summary>
        ''' HashField and HashFunctionField are plain strings. No code here computes the hash or
        ''' checks it against the named function.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HashField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HashFunctionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private URIField As String
        
        ''' <summary>
        ''' Hidden from property grids, and filled only by the serializer through
        ''' IExtensibleDataObject.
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
        Public Property Description() As String
            Get
                Return Me.DescriptionField
            End Get
            Set
                ' Reference comparison. A separately built string with equal text still fires
                ' "Description".
                If (Object.ReferenceEquals(Me.DescriptionField, value) <> true) Then
                    Me.DescriptionField = value
                    Me.RaisePropertyChanged("Description")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Hash() As String
            Get
                Return Me.HashField
            End Get
            Set
                ' Reference comparison. Hash is stored verbatim, so any case or format rule must
                ' be kept by callers.
                If (Object.ReferenceEquals(Me.HashField, value) <> true) Then
                    Me.HashField = value
                    Me.RaisePropertyChanged("Hash")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property HashFunction() As String
            Get
                Return Me.HashFunctionField
            End Get
            Set
                ' Reference comparison. Setting HashFunction does not touch Hash, so the two can
                ' be updated in either order.
                If (Object.ReferenceEquals(Me.HashFunctionField, value) <> true) Then
                    Me.HashFunctionField = value
                    Me.RaisePropertyChanged("HashFunction")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property URI() As String
            Get
                Return Me.URIField
            End Get
            Set
                ' Reference comparison. URI is a string with no parsing or validation here.
                If (Object.ReferenceEquals(Me.URIField, value) <> true) Then
                    Me.URIField = value
                    Me.RaisePropertyChanged("URI")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' With no handler attached, RaiseEvent does nothing.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The name passed in must match a property name exactly for bindings to refresh.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TipologiaPermessiUtenteSdC", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK.SdC"),  _
     System.SerializableAttribute()>  _
    Partial Public Class TipologiaPermessiUtenteSdC
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Excluded from SerializableAttribute-based formatters. Unknown members survive only data
        ''' contract round trips.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DescrizioneField As String
        
        ''' <summary>
        ''' A missing element leaves this at False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DisableDownloadField As Boolean
        
        ''' <summary>
        ''' A missing element leaves this at 0, which is indistinguishable from an explicit 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdAziendaField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdSetupField As String
        
        ''' <summary>
        ''' IdTipologiaField is a Long, the same element type used in LavoroSdC.IdTipologie. A
        ''' missing element leaves it at 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdTipologiaField As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdTipologiaSdCField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdUtenteField As String
        
        ''' <summary>
        ''' Hidden from property grids. Its setter has no change check and raises no event.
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
        Public Property Descrizione() As String
            Get
                Return Me.DescrizioneField
            End Get
            Set
                ' Reference comparison, as for the string members in the other classes.
                If (Object.ReferenceEquals(Me.DescrizioneField, value) <> true) Then
                    Me.DescrizioneField = value
                    Me.RaisePropertyChanged("Descrizione")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DisableDownload() As Boolean
            Get
                Return Me.DisableDownloadField
            End Get
            Set
                ' Boolean comparison, so only a real flip stores the value and fires
                ' "DisableDownload".
                If (Me.DisableDownloadField.Equals(value) <> true) Then
                    Me.DisableDownloadField = value
                    Me.RaisePropertyChanged("DisableDownload")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdAzienda() As Integer
            Get
                Return Me.IdAziendaField
            End Get
            Set
                ' Integer comparison, so assigning the current value raises nothing.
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
                ' Reference comparison. IdSetup is a string here, unlike the numeric ids in this
                ' class.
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
                ' Long.Equals compares values. Example: 42 then 42 is silent, and 42 then 43
                ' stores 43 and fires "IdTipologia".
                If (Me.IdTipologiaField.Equals(value) <> true) Then
                    Me.IdTipologiaField = value
                    Me.RaisePropertyChanged("IdTipologia")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdTipologiaSdC() As String
            Get
                Return Me.IdTipologiaSdCField
            End Get
            Set
                ' IdTipologiaSdC is kept separately from the numeric IdTipologia. Neither setter
                ' updates the other.
                If (Object.ReferenceEquals(Me.IdTipologiaSdCField, value) <> true) Then
                    Me.IdTipologiaSdCField = value
                    Me.RaisePropertyChanged("IdTipologiaSdC")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdUtente() As String
            Get
                Return Me.IdUtenteField
            End Get
            Set
                ' Reference comparison. IdUtente is stored as given, with no lookup here.
                If (Object.ReferenceEquals(Me.IdUtenteField, value) <> true) Then
                    Me.IdUtenteField = value
                    Me.RaisePropertyChanged("IdUtente")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' With no handler attached, RaiseEvent does nothing.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter in this class calls this after writing its field, passing its own property
        ''' name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
