' Defines serializable parameter objects for the data contract serializer: a subclass of
' FilterDocParam that adds an email string and three Boolean flags, a subject filter, webhook
' endpoint settings, preservation message parameters, and paging with sort criteria. Each type
' keeps its data in private optional fields and exposes them through DataMember properties, so the
' serializer reads and writes values through the accessors. Each setter stores a new value and
' raises PropertyChanged only when it differs from the old one. Strings and arrays are compared by
' reference, while Boolean, Integer and nullable Boolean values are compared with Equals.
' PagingCriteria nests an array of SortingCriteria, and RequestSetWebhookEndpointParam nests an
' array of IdAziendaSdC. ExportSearchDocParam declares no ExtensionData or event of its own and
' relies on members it inherits from FilterDocParam, including RaisePropertyChanged.
Option Strict On
Option Explicit On


Namespace AlnoDorFenbeNorPROD
    
    ''' <summary>
    ''' The DataContract Name fixes the wire name apart from the class name. Because no DataMember
    ''' has an Order, the data contract serializer writes the inherited FilterDocParam members
    ''' first. It then writes these four in alphabetical order: Email, ShowIdPdA, ShowIdPdV,
    ''' ShowIdRdV.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ExportSearchDocParam", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK.SdCInput"),  _
     System.SerializableAttribute()>  _
    Public Class ExportSearchDocParam
        Inherits FilterDocParam
        
        ''' <summary>
        ''' OptionalField lets formatter-based serialization through the Serializable attribute
        ''' accept a payload that lacks this field. In that case the field stays Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EmailField As String
        
        ''' <summary>
        ''' A Boolean that is missing from an incoming payload keeps its default of False, so a
        ''' missing flag and an explicit False look the same on this side.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ShowIdPdAField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ShowIdPdVField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ShowIdRdVField As Boolean
        
        ''' <summary>
        ''' Gets or sets the Email value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Email() As String
            Get
                Return Me.EmailField
            End Get
            Set
                ' The comparison is by reference, not content. Assigning the same string instance
                ' does nothing, but a separate instance holding equal text, such as one built by
                ' concatenation, is stored and raises Email again.
                If (Object.ReferenceEquals(Me.EmailField, value) <> true) Then
                    Me.EmailField = value
                    ' Calls the RaisePropertyChanged inherited from FilterDocParam with the
                    ' property name as a literal, so renaming the property also requires changing
                    ' this string.
                    Me.RaisePropertyChanged("Email")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Gets or sets the ShowIdPdA value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ShowIdPdA() As Boolean
            Get
                Return Me.ShowIdPdAField
            End Get
            Set
                ' Equals on the stored Boolean means that setting True twice in a row raises
                ' ShowIdPdA only on the first call.
                If (Me.ShowIdPdAField.Equals(value) <> true) Then
                    Me.ShowIdPdAField = value
                    Me.RaisePropertyChanged("ShowIdPdA")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Gets or sets the ShowIdPdV value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ShowIdPdV() As Boolean
            Get
                Return Me.ShowIdPdVField
            End Get
            Set
                ' Uses the same value guard as ShowIdPdA, so repeated assignments of an unchanged
                ' flag stay silent.
                If (Me.ShowIdPdVField.Equals(value) <> true) Then
                    Me.ShowIdPdVField = value
                    Me.RaisePropertyChanged("ShowIdPdV")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Gets or sets the ShowIdRdV value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ShowIdRdV() As Boolean
            Get
                Return Me.ShowIdRdVField
            End Get
            Set
                ' The name passed here must match the property exactly, or listeners refresh the
                ' wrong member or none at all.
                If (Me.ShowIdRdVField.Equals(value) <> true) Then
                    Me.ShowIdRdVField = value
                    Me.RaisePropertyChanged("ShowIdRdV")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Object holding the filter data for searches of subjects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="FilterSoggettoParam", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK.SdCInput"),  _
     System.SerializableAttribute()>  _
    Public Class FilterSoggettoParam
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds elements that the data contract serializer received but this contract does not
        ''' define, so they can be written back when the object is serialized again. NonSerialized
        ''' keeps this field out of Serializable-attribute serialization.
        ''' </summary>
        <System.NonSerialized()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' All string filters in this class default to Nothing. No setter validates, trims or
        ''' normalises its value, so empty strings and Nothing both pass through as given.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CodiceDispositivoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CodiceFiscaleField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CognomeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DelegaFirmaField As System.Nullable(Of Boolean)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdCertificatoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NomeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NomeOCognomeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RagioneSocialeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RuoloField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SoggettoGiuridicoField As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' Browsable(false) hides this member from design-time property grids. The setter has no
        ''' change check and raises no event, so bindings never observe it.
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
        ''' Gets or sets the CodiceDispositivo value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CodiceDispositivo() As String
            Get
                Return Me.CodiceDispositivoField
            End Get
            Set
                ' This is a reference check. Setting the same string object again is ignored,
                ' while equal text held in a different object still counts as a change.
                If (Object.ReferenceEquals(Me.CodiceDispositivoField, value) <> true) Then
                    Me.CodiceDispositivoField = value
                    Me.RaisePropertyChanged("CodiceDispositivo")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Gets or sets the CodiceFiscale value.
        ''' </summary>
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
        
        ''' <summary>
        ''' Gets or sets the Cognome value.
        ''' </summary>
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
        
        ''' <summary>
        ''' Gets or sets the DelegaFirma value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DelegaFirma() As System.Nullable(Of Boolean)
            Get
                Return Me.DelegaFirmaField
            End Get
            Set
                ' Nullable Equals treats two Nothing values as equal and treats Nothing as unequal
                ' to False. So a change from Nothing to False raises DelegaFirma, while Nothing to
                ' Nothing does not.
                If (Me.DelegaFirmaField.Equals(value) <> true) Then
                    Me.DelegaFirmaField = value
                    Me.RaisePropertyChanged("DelegaFirma")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Gets or sets the IdCertificato value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdCertificato() As String
            Get
                Return Me.IdCertificatoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IdCertificatoField, value) <> true) Then
                    Me.IdCertificatoField = value
                    Me.RaisePropertyChanged("IdCertificato")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Gets or sets the Nome value.
        ''' </summary>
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
        
        ''' <summary>
        ''' Gets or sets the NomeOCognome value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NomeOCognome() As String
            Get
                Return Me.NomeOCognomeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NomeOCognomeField, value) <> true) Then
                    Me.NomeOCognomeField = value
                    Me.RaisePropertyChanged("NomeOCognome")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Gets or sets the RagioneSociale value.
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
        ''' Gets or sets the Ruolo value.
        ''' </summary>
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
        ''' Gets or sets the SoggettoGiuridico value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SoggettoGiuridico() As System.Nullable(Of Boolean)
            Get
                Return Me.SoggettoGiuridicoField
            End Get
            Set
                ' Follows the same three-state comparison as DelegaFirma, so going from True to
                ' Nothing counts as a change and raises SoggettoGiuridico.
                If (Me.SoggettoGiuridicoField.Equals(value) <> true) Then
                    Me.SoggettoGiuridicoField = value
                    Me.RaisePropertyChanged("SoggettoGiuridico")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Every property of this class shares this one event. When no handler is attached,
        ''' RaiseEvent does nothing, so the setters work on freshly deserialized objects that have
        ''' no subscribers.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can raise notifications for its own properties. The sender
        ''' is always this instance, and the argument carries only the property name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Object containing the Webhook Endpoint parameters.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="RequestSetWebhookEndpointParam", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK.SdCInput"),  _
     System.SerializableAttribute()>  _
    Public Class RequestSetWebhookEndpointParam
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerialized()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Serialized as a nested list of IdAziendaSdC contracts in array order. Nothing and an
        ''' empty array are separate states, and both are stored exactly as assigned.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CompaniesField() As IdAziendaSdC
        
        ''' <summary>
        ''' The endpoint id is a free string that defaults to Nothing, with no format check in this
        ''' class.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EndpointIdField As String
        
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
        ''' Gets or sets the collection of Companies for the webhook endpoint.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Companies() As IdAziendaSdC()
            Get
                Return Me.CompaniesField
            End Get
            Set
                ' Because the comparison is by reference, changing elements inside the current
                ' array raises nothing. Only assigning a different array object raises Companies,
                ' even when its contents are identical.
                If (Object.ReferenceEquals(Me.CompaniesField, value) <> true) Then
                    Me.CompaniesField = value
                    Me.RaisePropertyChanged("Companies")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Gets or sets the Id of the Endpoint.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EndpointId() As String
            Get
                Return Me.EndpointIdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.EndpointIdField, value) <> true) Then
                    Me.EndpointIdField = value
                    Me.RaisePropertyChanged("EndpointId")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Each parameter class declares its own event, so a handler attached to one instance hears
        ''' only that instance's setters.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Builds new event arguments on each call, so every change notification carries only the
        ''' name of the property that changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Object holding Preservation related messages.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SendPreservationMessagesParam", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK.SdCInput"),  _
     System.SerializableAttribute()>  _
    Public Class SendPreservationMessagesParam
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerialized()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' IdPdA and MessageType are plain strings. Neither setter checks format or allowed values,
        ''' so anything assigned is sent as is.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdPdAField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MessageTypeField As String
        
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
        ''' Gets or sets the Id of the PdA the Messages should reference.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdPdA() As String
            Get
                Return Me.IdPdAField
            End Get
            Set
                ' The reference comparison means that reassigning the same string instance skips
                ' both the store and the IdPdA notification.
                If (Object.ReferenceEquals(Me.IdPdAField, value) <> true) Then
                    Me.IdPdAField = value
                    Me.RaisePropertyChanged("IdPdA")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Gets or sets the Messages type to be sent.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MessageType() As String
            Get
                Return Me.MessageTypeField
            End Get
            Set
                ' Setting MessageType from Nothing to any string, including an empty one, counts
                ' as a change and raises MessageType.
                If (Object.ReferenceEquals(Me.MessageTypeField, value) <> true) Then
                    Me.MessageTypeField = value
                    Me.RaisePropertyChanged("MessageType")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners receive the property name only, so a handler that needs the new value must
        ''' read it back from the sender.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Object containing the paging criteria.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PagingCriteria", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK"),  _
     System.SerializableAttribute()>  _
    Public Class PagingCriteria
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Unlike the parameter types above, this contract and SortingCriteria are declared in the
        ''' parent contract namespace rather than the SdCInput one. Changing either Namespace
        ''' argument breaks matching with XML the other side produces.
        ''' </summary>
        <System.NonSerialized()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' The page index is an Integer that defaults to 0 when it is absent from a payload. The
        ''' class enforces no lower bound, so 0 and negative values are sent unchanged.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PageCurrentField As Integer
        
        ''' <summary>
        ''' Like PageCurrent, the page size defaults to 0 and is not range-checked here.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PageSizeField As Integer
        
        ''' <summary>
        ''' A free string that defaults to Nothing. Nothing is derived from it in this class; it is
        ''' only stored and serialized.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PreviousObjectIdField As String
        
        ''' <summary>
        ''' Holds zero or more SortingCriteria. The serialized list keeps the array order, so the
        ''' order of criteria in the array is the order sent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SortingField() As SortingCriteria
        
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
        ''' Gets or sets the PageCurrent value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PageCurrent() As Integer
            Get
                Return Me.PageCurrentField
            End Get
            Set
                ' Integer Equals compares values. Setting PageCurrent to 3 when it already holds 3
                ' raises nothing, while changing it from 3 to 4 raises PageCurrent once.
                If (Me.PageCurrentField.Equals(value) <> true) Then
                    Me.PageCurrentField = value
                    Me.RaisePropertyChanged("PageCurrent")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Gets or sets the PageSize value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PageSize() As Integer
            Get
                Return Me.PageSizeField
            End Get
            Set
                ' The same value guard applies, so assigning an unchanged page size before each
                ' request produces no notification.
                If (Me.PageSizeField.Equals(value) <> true) Then
                    Me.PageSizeField = value
                    Me.RaisePropertyChanged("PageSize")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Gets or sets the PreviousObjectId value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PreviousObjectId() As String
            Get
                Return Me.PreviousObjectIdField
            End Get
            Set
                ' Assigning a new string object with the same text as the stored id still raises
                ' PreviousObjectId, because only references are compared.
                If (Object.ReferenceEquals(Me.PreviousObjectIdField, value) <> true) Then
                    Me.PreviousObjectIdField = value
                    Me.RaisePropertyChanged("PreviousObjectId")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Gets or sets the Sorting value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Sorting() As SortingCriteria()
            Get
                Return Me.SortingField
            End Get
            Set
                ' Replacing the whole array is the only change that raises Sorting. Editing a
                ' SortingCriteria inside it raises that element's own event instead.
                If (Object.ReferenceEquals(Me.SortingField, value) <> true) Then
                    Me.SortingField = value
                    Me.RaisePropertyChanged("Sorting")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises this class's own event, not the one declared by SortingCriteria, so changes to
        ''' nested criteria do not reach PagingCriteria listeners.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Object containing the sorting criteria.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SortingCriteria", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK"),  _
     System.SerializableAttribute()>  _
    Public Class SortingCriteria
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds unknown elements across a read and write through the data contract serializer. It
        ''' is excluded from Serializable-attribute serialization.
        ''' </summary>
        <System.NonSerialized()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Ascending defaults to False, so a criterion deserialized without this element reports
        ''' False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AscendingField As Boolean
        
        ''' <summary>
        ''' A free string that defaults to Nothing. The class does not check it against any known
        ''' set of names.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FieldNameField As String
        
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
        ''' Gets or sets the Ascending value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Ascending() As Boolean
            Get
                Return Me.AscendingField
            End Get
            Set
                ' Boolean Equals guard: flipping Ascending from False to True raises the event
                ' once, and assigning True again does nothing.
                If (Me.AscendingField.Equals(value) <> true) Then
                    Me.AscendingField = value
                    Me.RaisePropertyChanged("Ascending")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Gets or sets the FieldName value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FieldName() As String
            Get
                Return Me.FieldNameField
            End Get
            Set
                ' Compared by reference like the other strings, so equal text held in a distinct
                ' instance still raises FieldName.
                If (Object.ReferenceEquals(Me.FieldNameField, value) <> true) Then
                    Me.FieldNameField = value
                    Me.RaisePropertyChanged("FieldName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Subscribers to this event observe only this criterion, not the PagingCriteria that holds
        ''' it in its Sorting array.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so subclasses can reuse it. Each call sends this instance as the sender,
        ''' along with the given property name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
