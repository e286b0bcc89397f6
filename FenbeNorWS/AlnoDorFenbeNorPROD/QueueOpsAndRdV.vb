' Defines three data contracts, QueueOpSdC, QueueOpTypeSdC and RdVSdC, that carry values between
' this program and a remote service through DataContractSerializer and that can also go through
' field-based [Serializable] serialization. Each class keeps its values in private backing fields
' and exposes them through DataMember properties. The data contract serializer reads and writes
' those properties, while the [Serializable] path writes the fields. Every setter compares the
' incoming value with the stored one and, only when they differ, stores it and then raises
' PropertyChanged through the class's own RaisePropertyChanged. Each class also keeps an
' ExtensionData bag, so members the service sends but these classes do not declare survive a
' read-modify-write round trip. The classes share no state and need no call order: a new instance
' starts with every member at its type's default.
Namespace AlnoDorFenbeNorPROD
    
    ''' <summary>
    ''' The Name and Namespace given to DataContract fix the element name and XML namespace the
    ''' serializer matches on. If they differ from what the service sends, incoming members are not
    ''' matched and the object arrives with default values, so they must not be edited apart from
    ''' the service contract.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="QueueOpSdC", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK.SdC"),  _
     System.SerializableAttribute()>  _
    Public Class QueueOpSdC
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds members read from the wire that this contract does not declare, so the data
        ''' contract serializer writes them back on the next send. NonSerialized keeps it out of
        ''' field-based [Serializable] serialization, so that path drops those unknown members.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets field-based deserialization accept a stream that lacks this field,
        ''' leaving it at its default instead of failing. Every backing field below carries it for
        ''' the same reason.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataCreazioneField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataModificaField As Date
        
        ''' <summary>
        ''' Nullable, so Nothing can stand for "no value", unlike DataCreazioneField and
        ''' DataModificaField, which can only fall back to Date.MinValue.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataScadenzaField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HasErrorsField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HasWarningsField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As String
        
        ''' <summary>
        ''' Nullable Integer here, whereas RdVSdC declares its IdAzienda as a plain Integer. Code
        ''' copying between the two must decide what to do when this one is Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdAziendaField As System.Nullable(Of Integer)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdSetupField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdUtenteCreazioneField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdUtenteModificaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OpCompletedField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OpDataFineField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OpDataInizioField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' An array reference: the property setter compares by reference, so changes made inside
        ''' the same array are not reported.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OpErrorsField() As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OpFaseField As String
        
        ''' <summary>
        ''' No range is enforced; any Integer, including negative values or values above any
        ''' expected maximum, is stored as given.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OpProgressField As System.Nullable(Of Integer)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OpResultField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OpStatoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OpTypeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OpWarningsField() As String
        
        ''' <summary>
        ''' Values are typed as Object, so serialization succeeds only when each value's runtime
        ''' type is one the serializer knows. The dictionary is shared by reference with whoever
        ''' sets or reads the property.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ParametersField As System.Collections.Generic.Dictionary(Of String, Object)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UtenteCreazioneField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UtenteModificaField As String
        
        ''' <summary>
        ''' Browsable(false) hides this bag from property grids and designers. The setter stores
        ''' without comparing and raises no PropertyChanged, so replacing the bag is not observable
        ''' by bound code.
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
        ''' DataMember on the property, not the field, makes the serializer go through the getter
        ''' and setter. Members without an explicit Order are written in alphabetical order, which
        ''' is also the order of the fields above. If the payload omits this member, it stays
        ''' Date.MinValue.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DataCreazione() As Date
            Get
                Return Me.DataCreazioneField
            End Get
            Set
                ' Date.Equals compares ticks only, ignoring Kind. Assigning a value with the same
                ' ticks but a different Kind, Utc instead of Local, counts as unchanged, so the
                ' new Kind is not stored and no event fires.
                If (Me.DataCreazioneField.Equals(value) <> true) Then
                    Me.DataCreazioneField = value
                    ' Raised after the assignment, so handlers that read DataCreazione see the new
                    ' value rather than the old one.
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
        Public Property DataScadenza() As System.Nullable(Of Date)
            Get
                Return Me.DataScadenzaField
            End Get
            Set
                ' Nullable Equals treats two Nothing values as equal. Nothing to Nothing raises
                ' nothing, while Nothing to a date, or a date to Nothing, stores the value and
                ' raises DataScadenza.
                If (Me.DataScadenzaField.Equals(value) <> true) Then
                    Me.DataScadenzaField = value
                    Me.RaisePropertyChanged("DataScadenza")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property HasErrors() As Boolean
            Get
                Return Me.HasErrorsField
            End Get
            Set
                ' Value equality on Boolean: setting True twice in a row raises HasErrors once.
                ' Nothing here keeps HasErrors in step with OpErrors; each is set on its own.
                If (Me.HasErrorsField.Equals(value) <> true) Then
                    Me.HasErrorsField = value
                    Me.RaisePropertyChanged("HasErrors")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property HasWarnings() As Boolean
            Get
                Return Me.HasWarningsField
            End Get
            Set
                If (Me.HasWarningsField.Equals(value) <> true) Then
                    Me.HasWarningsField = value
                    Me.RaisePropertyChanged("HasWarnings")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Id() As String
            Get
                Return Me.IdField
            End Get
            Set
                ' String members compare by reference, not by text. If IdField holds "A1" and a
                ' separately built string "A" & "1" is assigned, the event fires although the text
                ' is the same. Assigning the same instance, or Nothing while it is Nothing, does
                ' not fire.
                If (Object.ReferenceEquals(Me.IdField, value) <> true) Then
                    Me.IdField = value
                    Me.RaisePropertyChanged("Id")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdAzienda() As System.Nullable(Of Integer)
            Get
                Return Me.IdAziendaField
            End Get
            Set
                ' Example: from 5, setting 5 raises nothing, and setting Nothing raises IdAzienda
                ' and stores Nothing.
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
        Public Property OpCompleted() As Boolean
            Get
                Return Me.OpCompletedField
            End Get
            Set
                ' OpCompleted is not derived from OpDataFine, OpProgress or OpStato. Any
                ' consistency among them is up to whoever sets them.
                If (Me.OpCompletedField.Equals(value) <> true) Then
                    Me.OpCompletedField = value
                    Me.RaisePropertyChanged("OpCompleted")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OpDataFine() As System.Nullable(Of Date)
            Get
                Return Me.OpDataFineField
            End Get
            Set
                ' Same Nullable rule as DataScadenza: only a change between Nothing and a date, or
                ' between two different dates, raises OpDataFine.
                If (Me.OpDataFineField.Equals(value) <> true) Then
                    Me.OpDataFineField = value
                    Me.RaisePropertyChanged("OpDataFine")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OpDataInizio() As System.Nullable(Of Date)
            Get
                Return Me.OpDataInizioField
            End Get
            Set
                If (Me.OpDataInizioField.Equals(value) <> true) Then
                    Me.OpDataInizioField = value
                    Me.RaisePropertyChanged("OpDataInizio")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OpErrors() As String()
            Get
                Return Me.OpErrorsField
            End Get
            Set
                ' Because this is ReferenceEquals on the array, editing elements of the current
                ' array and assigning it back raises nothing. A new array must be assigned for
                ' listeners to hear of the change.
                If (Object.ReferenceEquals(Me.OpErrorsField, value) <> true) Then
                    Me.OpErrorsField = value
                    Me.RaisePropertyChanged("OpErrors")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OpFase() As String
            Get
                Return Me.OpFaseField
            End Get
            Set
                If (Object.ReferenceEquals(Me.OpFaseField, value) <> true) Then
                    Me.OpFaseField = value
                    Me.RaisePropertyChanged("OpFase")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OpProgress() As System.Nullable(Of Integer)
            Get
                Return Me.OpProgressField
            End Get
            Set
                ' Example: from Nothing, setting 0 raises OpProgress because a value now exists.
                ' Setting 0 again raises nothing.
                If (Me.OpProgressField.Equals(value) <> true) Then
                    Me.OpProgressField = value
                    Me.RaisePropertyChanged("OpProgress")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OpResult() As String
            Get
                Return Me.OpResultField
            End Get
            Set
                ' Reference comparison as for every String member; OpResult, OpStato and OpType
                ' are stored as free text with no check against a fixed set of values.
                If (Object.ReferenceEquals(Me.OpResultField, value) <> true) Then
                    Me.OpResultField = value
                    Me.RaisePropertyChanged("OpResult")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OpStato() As String
            Get
                Return Me.OpStatoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.OpStatoField, value) <> true) Then
                    Me.OpStatoField = value
                    Me.RaisePropertyChanged("OpStato")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OpType() As String
            Get
                Return Me.OpTypeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.OpTypeField, value) <> true) Then
                    Me.OpTypeField = value
                    Me.RaisePropertyChanged("OpType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OpWarnings() As String()
            Get
                Return Me.OpWarningsField
            End Get
            Set
                ' Same array rule as OpErrors. HasWarnings is not updated when this array changes,
                ' nor the other way round.
                If (Object.ReferenceEquals(Me.OpWarningsField, value) <> true) Then
                    Me.OpWarningsField = value
                    Me.RaisePropertyChanged("OpWarnings")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Parameters() As System.Collections.Generic.Dictionary(Of String, Object)
            Get
                Return Me.ParametersField
            End Get
            Set
                ' Adding to or removing from the current dictionary raises nothing, since the
                ' reference is unchanged. Only assigning a different dictionary instance raises
                ' Parameters.
                If (Object.ReferenceEquals(Me.ParametersField, value) <> true) Then
                    Me.ParametersField = value
                    Me.RaisePropertyChanged("Parameters")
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
        ''' Raised only from RaisePropertyChanged, so every notification in this class goes through
        ''' that one method.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' In Visual Basic, RaiseEvent does nothing when no handler is attached, so no null check
        ''' is needed. The name passed must match the property name exactly, because bindings match
        ''' on that string; renaming a property means changing its literal too. It is Protected so a
        ''' derived class can raise the same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A two-member contract, Description and Type, built on the same pattern as QueueOpSdC:
    ''' DataContract name and namespace, extension data, and compare-then-notify setters.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="QueueOpTypeSdC", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK.SdC"),  _
     System.SerializableAttribute()>  _
    Public Class QueueOpTypeSdC
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same role as in QueueOpSdC: unknown wire members kept for round-tripping, and excluded
        ''' from [Serializable] field serialization.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField on both fields lets an older or newer field-based stream lacking either
        ''' one still deserialize, leaving it Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DescriptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TypeField As String
        
        ''' <summary>
        ''' Not shown in designers and raises no PropertyChanged when replaced, as in the other
        ''' classes.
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
                ' Reference comparison: a different String instance with equal text still raises
                ' Description.
                If (Object.ReferenceEquals(Me.DescriptionField, value) <> true) Then
                    Me.DescriptionField = value
                    Me.RaisePropertyChanged("Description")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Type() As String
            Get
                Return Me.TypeField
            End Get
            Set
                ' A property named Type is legal here. Inside the class, though, an unqualified
                ' Type refers to this property, not to System.Type.
                If (Object.ReferenceEquals(Me.TypeField, value) <> true) Then
                    Me.TypeField = value
                    Me.RaisePropertyChanged("Type")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers attached here receive the property name of each real change made through a
        ''' setter, and nothing for ExtensionData.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same contract as the method in QueueOpSdC: no effect without handlers, and the name must
        ''' match the property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' The largest contract here, same pattern throughout. Some members differ in shape from
    ''' QueueOpSdC: IdAzienda is a non-nullable Integer, NumPdV is a Long, and IdTipologia is a Long
    ''' array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="RdVSdC", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK.SdC"),  _
     System.SerializableAttribute()>  _
    Public Class RdVSdC
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Unknown wire members for RdVSdC, carried across a data contract round trip but dropped
        ''' by [Serializable] serialization.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Annullato and DataAnnullatoField are independent fields. Annullato can be True while
        ''' DataAnnullato is Nothing, or the reverse; nothing here ties them together.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AnnullatoField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CodFiscaleField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataAnnullatoField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Non-nullable, so an omitted value reads as Date.MinValue rather than Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataCreazioneField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HashField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As String
        
        ''' <summary>
        ''' Plain Integer: when the payload omits it, it reads 0, which cannot be told apart from a
        ''' real 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdAziendaField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdPdVField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdPdVVersamentoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdSetupField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdSoggettoFirmaField As String
        
        ''' <summary>
        ''' An array of Long, stored and compared by reference like the other arrays in this
        ''' document.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdTipologiaField() As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdUtenteField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdUtenteAnnullaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsStorageField As Boolean
        
        ''' <summary>
        ''' Long, so an omitted value reads 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NumPdVField As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PartitaIVAField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RagioneSocialeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SoggettoFirmaField As String
        
        ''' <summary>
        ''' TipoHash and HashField are plain strings. No hash is computed or checked against
        ''' TipoHash in this class.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TipoHashField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UrlXSLTField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UtenteField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UtenteAnnullaField As String
        
        ''' <summary>
        ''' As in the other two classes, hidden from designers, and replacing it raises no
        ''' PropertyChanged.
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
        Public Property Annullato() As Boolean
            Get
                Return Me.AnnullatoField
            End Get
            Set
                ' Value equality: from False, setting True raises Annullato once. Repeated True
                ' assignments raise nothing more.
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
                ' Nullable comparison: a date replacing Nothing raises DataAnnullato, and so does
                ' clearing it back to Nothing.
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
                ' Date.Equals ignores Kind here as well, so only a change in ticks is stored and
                ' reported.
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
                ' Reference comparison on the string: reassigning an equal hash text built
                ' separately still raises Hash.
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
                ' Example: from 0, setting 0 raises nothing, because the values are equal. Setting
                ' 7 stores it and raises IdAzienda.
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
        Public Property IdPdVVersamento() As String
            Get
                Return Me.IdPdVVersamentoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IdPdVVersamentoField, value) <> true) Then
                    Me.IdPdVVersamentoField = value
                    Me.RaisePropertyChanged("IdPdVVersamento")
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
                ' Replacing the array raises IdTipologia. Changing an element of the current array
                ' does not, because the reference stays the same.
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
        Public Property IsStorage() As Boolean
            Get
                Return Me.IsStorageField
            End Get
            Set
                ' Value equality on Boolean, as for Annullato.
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
                ' Long.Equals compares the numbers: from 3, setting 3 raises nothing and setting 4
                ' raises NumPdV.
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
                ' PartitaIVA, CodFiscale and RagioneSociale are stored as given. No format, length
                ' or emptiness check happens here.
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
                ' Stored as a plain string; nothing here checks that it parses as a URI.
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UtenteAnnulla() As String
            Get
                Return Me.UtenteAnnullaField
            End Get
            Set
                ' Like every String setter here, Nothing replacing Nothing raises nothing, while
                ' Nothing replacing any text raises UtenteAnnulla.
                If (Object.ReferenceEquals(Me.UtenteAnnullaField, value) <> true) Then
                    Me.UtenteAnnullaField = value
                    Me.RaisePropertyChanged("UtenteAnnulla")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers receive one notification per real change made through a setter. ExtensionData
        ''' changes are never reported.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Identical in behavior to the other two classes' methods: no handlers means no effect,
        ''' and the name string must match the property it reports.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
