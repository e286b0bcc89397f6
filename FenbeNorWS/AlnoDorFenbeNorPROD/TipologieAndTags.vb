' These classes are data contracts whose public properties are serialized by name through
' DataContractSerializer, and most of them also notify listeners when a value changes.
' TipologiaSdC is the largest of them: it holds one TipologiaMassimarioScartoSdC and arrays of
' TipologiaMetaDataSdC and TagPIndexSdC, while IdAziendaSdC stands alone. Each property setter
' stores its value in a private backing field and then calls RaisePropertyChanged, but only when
' its equality test finds a different value. Each class keeps elements it does not recognise in
' ExtensionData, so a message read and written back keeps them. The classes keep no shared state,
' and their members may be set in any order.
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


Namespace AlnoDorFenbeNorPROD
    
    ''' <summary>
    ''' The contract Name and Namespace are given explicitly, so renaming the Visual Basic class
    ''' leaves the wire type name unchanged, while editing either string makes the class stop
    ''' matching messages that use the old name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Name]:="IdAziendaSdC", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK.SdC")>  _
    Public Class IdAziendaSdC
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized keeps this field out of formatter-based serialization only;
        ''' DataContractSerializer still fills it through ExtensionData, so unknown elements survive
        ''' a data-contract round trip but not a binary one.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets a formatter deserialize a stream that lacks this field without
        ''' throwing; the field then keeps its default value, 0 here.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdAziendaField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdSetupField As String
        
        ''' <summary>
        ''' DataContractSerializer puts each element it cannot map to a DataMember into this object
        ''' and writes it back out on serialization. Setting it to Nothing drops that data, so an
        ''' object that is copied field by field loses unknown elements unless this value is copied
        ''' too. EditorBrowsable Advanced hides the property from default IntelliSense lists.
        ''' </summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataMember sets neither Name nor Order, so the element name is the property name and
        ''' members are written in ordinal alphabetical order; renaming the property therefore
        ''' changes the wire element. An element missing from the message is not an error, because
        ''' IsRequired is false, and the field keeps its default.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdAzienda() As Integer
            Get
                Return Me.IdAziendaField
            End Get
            Set
                ' Integer.Equals compares by value, so setting IdAzienda to the value it already
                ' holds, for example 5 then 5 again, neither writes the field nor raises
                ' PropertyChanged.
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
                ' Strings are compared by reference, not by content: setting "A" and then a
                ' different String instance that also contains "A" raises PropertyChanged a second
                ' time, while setting the same instance again raises nothing. Assigning Nothing
                ' when the field is already Nothing counts as unchanged.
                If (Object.ReferenceEquals(Me.IdSetupField, value) <> true) Then
                    Me.IdSetupField = value
                    Me.RaisePropertyChanged("IdSetup")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers receive only the property name. Nested objects and array elements raise this
        ''' event on themselves and not on the object that holds them.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so no null check is needed. The
        ''' event is raised after the field is written, so a handler that reads the property sees
        ''' the new value. The method is Protected so that a derived class can raise the event for
        ''' its own properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Wire type TipologiaSdC groups scalar settings with a nested TipologiaMassimarioScartoSdC
    ''' object and two arrays, MetaData and TagsPIndex, and all of them are serialized as one
    ''' message.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Name]:="TipologiaSdC", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK.SdC")>  _
    Public Class TipologiaSdC
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' A Date field that no message sets stays at Date.MinValue, and DataContractSerializer
        ''' writes that value out, because EmitDefaultValue is left at true.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataCreazioneField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataModificaField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DescrizioneField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DocumentiSensibiliField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdAziendaField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdSetupField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdStorageField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdTipologiaField As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdUtenteCreazioneField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdUtenteModificaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdWebhookEndpointField As String
        
        ''' <summary>
        ''' The object is held by reference. Changing its properties later raises PropertyChanged on
        ''' that object only, never on this TipologiaSdC.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MassimarioScartoField As TipologiaMassimarioScartoSdC
        
        ''' <summary>
        ''' The array is stored exactly as it was assigned, with no copy. Code that writes into its
        ''' elements changes this object's state without raising any event.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MetaDataField() As TipologiaMetaDataSdC
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PdSIndirizzoMailField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PdSIntervalloGenerazField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PdSInviaMailField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PdSNumMaxPacchettiField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RichiestaValidazioneEsternaField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TagsPIndexField() As TagPIndexSdC
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UtenteCreazioneField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UtenteModificaField As String
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Members of this class appear in ordinal alphabetical order from DataCreazione to
        ''' UtenteModifica, and the serializer expects incoming elements in that same order. For
        ''' example, PdSInviaMail comes before PdSNumMaxPacchetti because "I" sorts before "N".
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DataCreazione() As Date
            Get
                Return Me.DataCreazioneField
            End Get
            Set
                ' DateTime.Equals compares ticks only and ignores Kind, so assigning a value that
                ' differs from the stored one only in Kind, for example Local versus Utc at the
                ' same ticks, counts as equal: the field keeps its old Kind and no event is
                ' raised.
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
        Public Property Descrizione() As String
            Get
                Return Me.DescrizioneField
            End Get
            Set
                ' As with every String property here, an equal string held in a different instance
                ' still counts as a change and raises PropertyChanged.
                If (Object.ReferenceEquals(Me.DescrizioneField, value) <> true) Then
                    Me.DescrizioneField = value
                    Me.RaisePropertyChanged("Descrizione")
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
        ''' IdAzienda and IdSetup repeat the members of IdAziendaSdC with the same types, but no
        ''' shown code keeps the two classes in step.
        ''' </summary>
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
        
        ''' <summary>
        ''' IdTipologia is a Long and is kept apart from the String Id; neither setter reads or
        ''' converts the other.
        ''' </summary>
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MassimarioScarto() As TipologiaMassimarioScartoSdC
            Get
                Return Me.MassimarioScartoField
            End Get
            Set
                ' Replacing the whole object raises PropertyChanged, but changing a property of
                ' the object already held does not, because the test compares references.
                If (Object.ReferenceEquals(Me.MassimarioScartoField, value) <> true) Then
                    Me.MassimarioScartoField = value
                    Me.RaisePropertyChanged("MassimarioScarto")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MetaData() As TipologiaMetaDataSdC()
            Get
                Return Me.MetaDataField
            End Get
            Set
                ' The comparison is by reference: assigning the same array again raises nothing, a
                ' new array with identical contents raises the event, and writing into an element
                ' in place is never detected.
                If (Object.ReferenceEquals(Me.MetaDataField, value) <> true) Then
                    Me.MetaDataField = value
                    Me.RaisePropertyChanged("MetaData")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PdSIndirizzoMail() As String
            Get
                Return Me.PdSIndirizzoMailField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PdSIndirizzoMailField, value) <> true) Then
                    Me.PdSIndirizzoMailField = value
                    Me.RaisePropertyChanged("PdSIndirizzoMail")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PdSIntervalloGeneraz() As String
            Get
                Return Me.PdSIntervalloGenerazField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PdSIntervalloGenerazField, value) <> true) Then
                    Me.PdSIntervalloGenerazField = value
                    Me.RaisePropertyChanged("PdSIntervalloGeneraz")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PdSInviaMail() As Boolean
            Get
                Return Me.PdSInviaMailField
            End Get
            Set
                If (Me.PdSInviaMailField.Equals(value) <> true) Then
                    Me.PdSInviaMailField = value
                    Me.RaisePropertyChanged("PdSInviaMail")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Any Integer is accepted, including zero and negative numbers; no range is checked before
        ''' the value is stored.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PdSNumMaxPacchetti() As Integer
            Get
                Return Me.PdSNumMaxPacchettiField
            End Get
            Set
                If (Me.PdSNumMaxPacchettiField.Equals(value) <> true) Then
                    Me.PdSNumMaxPacchettiField = value
                    Me.RaisePropertyChanged("PdSNumMaxPacchetti")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RichiestaValidazioneEsterna() As Boolean
            Get
                Return Me.RichiestaValidazioneEsternaField
            End Get
            Set
                If (Me.RichiestaValidazioneEsternaField.Equals(value) <> true) Then
                    Me.RichiestaValidazioneEsternaField = value
                    Me.RaisePropertyChanged("RichiestaValidazioneEsterna")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' As with MetaData, the caller and this object share the array, and an empty array counts
        ''' as a change only if it is a different instance.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TagsPIndex() As TagPIndexSdC()
            Get
                Return Me.TagsPIndexField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TagsPIndexField, value) <> true) Then
                    Me.TagsPIndexField = value
                    Me.RaisePropertyChanged("TagsPIndex")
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Property names are passed as string literals, so renaming a property without updating
        ''' its literal makes handlers receive the old name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' The contract holds one comparison rule: an operator, a name and a list of values, along with
    ''' several String members that are stored without any parsing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Name]:="TipologiaMassimarioScartoSdC", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK.SdC")>  _
    Public Class TipologiaMassimarioScartoSdC
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' These values are kept as raw strings. Nothing here checks that they hold a number or a
        ''' valid year or month, so an empty string or Nothing is stored unchanged.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AnnoIndiceDocumentoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AnnoRiferimentoDocField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MeseIndiceDocumentoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NomeIndiceField As String
        
        ''' <summary>
        ''' The enum field is not Nullable, so when no value is set it holds the enum's zero value
        ''' rather than Nothing, and the serializer writes that value out.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OperatoreField As CostantiSdCComparisonOperator
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ValoriIndiceField() As String
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AnnoIndiceDocumento() As String
            Get
                Return Me.AnnoIndiceDocumentoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AnnoIndiceDocumentoField, value) <> true) Then
                    Me.AnnoIndiceDocumentoField = value
                    Me.RaisePropertyChanged("AnnoIndiceDocumento")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AnnoRiferimentoDoc() As String
            Get
                Return Me.AnnoRiferimentoDocField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AnnoRiferimentoDocField, value) <> true) Then
                    Me.AnnoRiferimentoDocField = value
                    Me.RaisePropertyChanged("AnnoRiferimentoDoc")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MeseIndiceDocumento() As String
            Get
                Return Me.MeseIndiceDocumentoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MeseIndiceDocumentoField, value) <> true) Then
                    Me.MeseIndiceDocumentoField = value
                    Me.RaisePropertyChanged("MeseIndiceDocumento")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NomeIndice() As String
            Get
                Return Me.NomeIndiceField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NomeIndiceField, value) <> true) Then
                    Me.NomeIndiceField = value
                    Me.RaisePropertyChanged("NomeIndice")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Operatore() As CostantiSdCComparisonOperator
            Get
                Return Me.OperatoreField
            End Get
            Set
                ' Enum Equals compares the underlying numeric values, so assigning the operator
                ' already held raises no event.
                If (Me.OperatoreField.Equals(value) <> true) Then
                    Me.OperatoreField = value
                    Me.RaisePropertyChanged("Operatore")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The setter stores and returns the same String array, so changes made to its elements
        ''' after assignment raise no PropertyChanged.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ValoriIndice() As String()
            Get
                Return Me.ValoriIndiceField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ValoriIndiceField, value) <> true) Then
                    Me.ValoriIndiceField = value
                    Me.RaisePropertyChanged("ValoriIndice")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' The contract describes one metadata entry through flags, a name, a number, an optional type
    ''' and a pattern string. None of these values is checked against the others in this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Name]:="TipologiaMetaDataSdC", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK.SdC")>  _
    Public Class TipologiaMetaDataSdC
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EncryptedField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IndexNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IndexNumberField As Integer
        
        ''' <summary>
        ''' Nullable lets an absent or nil element stay Nothing, which is different from a real enum
        ''' member that has the value zero.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IndexTypeField As System.Nullable(Of CostantiSdCIndexTypes)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RegExField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RequiredField As Boolean
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Encrypted() As Boolean
            Get
                Return Me.EncryptedField
            End Get
            Set
                If (Me.EncryptedField.Equals(value) <> true) Then
                    Me.EncryptedField = value
                    Me.RaisePropertyChanged("Encrypted")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IndexName() As String
            Get
                Return Me.IndexNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IndexNameField, value) <> true) Then
                    Me.IndexNameField = value
                    Me.RaisePropertyChanged("IndexName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IndexNumber() As Integer
            Get
                Return Me.IndexNumberField
            End Get
            Set
                If (Me.IndexNumberField.Equals(value) <> true) Then
                    Me.IndexNumberField = value
                    Me.RaisePropertyChanged("IndexNumber")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IndexType() As System.Nullable(Of CostantiSdCIndexTypes)
            Get
                Return Me.IndexTypeField
            End Get
            Set
                ' Nullable Equals treats two Nothing values as equal and compares the enum values
                ' when both are set. Setting Nothing twice therefore raises nothing, while a
                ' change from Nothing to a value, or the reverse, raises the event.
                If (Me.IndexTypeField.Equals(value) <> true) Then
                    Me.IndexTypeField = value
                    Me.RaisePropertyChanged("IndexType")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The pattern is stored only as text; it is not compiled or validated here, so an invalid
        ''' pattern is accepted and serialized as it is.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RegEx() As String
            Get
                Return Me.RegExField
            End Get
            Set
                If (Object.ReferenceEquals(Me.RegExField, value) <> true) Then
                    Me.RegExField = value
                    Me.RaisePropertyChanged("RegEx")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Required() As Boolean
            Get
                Return Me.RequiredField
            End Get
            Set
                If (Me.RequiredField.Equals(value) <> true) Then
                    Me.RequiredField = value
                    Me.RaisePropertyChanged("Required")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' The contract is a name and value pair with a FormatString. These are plain strings, and the
    ''' class neither applies the format nor validates it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Name]:="TagPIndexSdC", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK.SdC")>  _
    Public Class TagPIndexSdC
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FormatStringField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ValueField As String
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FormatString() As String
            Get
                Return Me.FormatStringField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FormatStringField, value) <> true) Then
                    Me.FormatStringField = value
                    Me.RaisePropertyChanged("FormatString")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Name() As String
            Get
                Return Me.NameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NameField, value) <> true) Then
                    Me.NameField = value
                    Me.RaisePropertyChanged("Name")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Value() As String
            Get
                Return Me.ValueField
            End Get
            Set
                ' Visual Basic is case-insensitive, so inside this setter the name value refers to
                ' the setter's implicit parameter and not to the property; Me.Value reaches the
                ' property itself.
                If (Object.ReferenceEquals(Me.ValueField, value) <> true) Then
                    Me.ValueField = value
                    Me.RaisePropertyChanged("Value")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' As in the other classes, the event goes only to handlers attached to this instance, so a
        ''' TipologiaSdC holding this tag in TagsPIndex is not notified.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
