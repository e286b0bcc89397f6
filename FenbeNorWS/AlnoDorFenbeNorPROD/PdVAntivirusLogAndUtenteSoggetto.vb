' Defines three data-contract classes that carry records through the DataContractSerializer and
' also support data binding. Each class keeps one private backing field per value. A public
' property marked with DataMemberAttribute reads and writes that field, and an ExtensionData slot
' keeps any XML members the class does not recognise so they survive a read-modify-write round
' trip. Each data setter compares the incoming value with the stored one, and only when they
' differ does it store the value and call RaisePropertyChanged, which raises PropertyChanged to
' any attached listener. The classes share no state, and none of their members depends on a call
' order.
Option Strict On
Option Explicit On

Imports System
Imports System.Runtime.Serialization

Namespace AlnoDorFenbeNorPROD
    
    ''' <summary>
    ''' The Name and Namespace given in DataContractAttribute, not the VB class name, set the XML
    ''' element name and namespace. Renaming the class is harmless, but changing these strings stops
    ''' payloads from matching the peer's contract. SerializableAttribute also lets field-based
    ''' formatters such as BinaryFormatter handle the private fields directly.
    ''' DebuggerStepThroughAttribute makes the debugger step over these members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PdVAntivirusSdC", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK.SdC"),  _
     System.SerializableAttribute()>  _
    Public Class PdVAntivirusSdC
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerializedAttribute keeps this slot out of field-based serialization. The
        ''' DataContractSerializer fills and writes it through the ExtensionData property, so
        ''' unknown members are preserved only across data-contract round trips.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalFieldAttribute lets field-based deserialization accept a stream that lacks this
        ''' field. The field keeps its default, Nothing for this Nullable, instead of making
        ''' deserialization fail.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataInserimentoField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataUltimoAggiornamentoField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' A String field starts as Nothing, and neither the serializer nor the setter replaces a
        ''' missing value with an empty string.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErroreUltimaScansioneField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As String
        
        ''' <summary>
        ''' This Integer cannot express "absent". A payload without IdAzienda leaves 0, which is
        ''' indistinguishable from an explicit 0 sent by the peer.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdAziendaField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdPdVField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdSetupField As String
        
        ''' <summary>
        ''' A count held as a plain Integer. Nothing in this class increments it or keeps it
        ''' non-negative; whatever value is assigned or received is stored as is.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NumeroScansioniInErroreField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StatoField As String
        
        ''' <summary>
        ''' BrowsableAttribute(False) hides this property from property grids and designer surfaces.
        ''' Its setter stores the object unconditionally and raises no PropertyChanged, so listeners
        ''' are never told when the serializer attaches unknown members.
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
        ''' The serializer reads and writes through this property rather than the field.
        ''' Deserializing therefore runs the setter and can raise PropertyChanged for each incoming
        ''' value that differs from the default, reaching any handler attached at that point.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DataInserimento() As System.Nullable(Of Date)
            Get
                Return Me.DataInserimentoField
            End Get
            Set
                ' Nullable(Of Date).Equals treats two Nothing values as equal and otherwise
                ' compares the dates. Assigning Nothing over Nothing raises nothing, while Nothing
                ' to a date, or a date to Nothing, stores the value and raises once.
                If (Me.DataInserimentoField.Equals(value) <> true) Then
                    Me.DataInserimentoField = value
                    ' The string must match the property name exactly, because listeners use it to
                    ' decide which property to re-read. Renaming the property without updating
                    ' this literal leaves bound views showing stale values.
                    Me.RaisePropertyChanged("DataInserimento")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DataUltimoAggiornamento() As System.Nullable(Of Date)
            Get
                Return Me.DataUltimoAggiornamentoField
            End Get
            Set
                ' Date equality compares ticks only, so assigning a value that differs from the
                ' stored one just in its DateTimeKind counts as unchanged. The old Kind stays in
                ' the field and no event fires.
                If (Me.DataUltimoAggiornamentoField.Equals(value) <> true) Then
                    Me.DataUltimoAggiornamentoField = value
                    Me.RaisePropertyChanged("DataUltimoAggiornamento")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ErroreUltimaScansione() As String
            Get
                Return Me.ErroreUltimaScansioneField
            End Get
            Set
                ' The comparison is by reference, not by content. Reassigning the same string
                ' instance is ignored, but an equal string built at run time, for example by
                ' concatenation, is a different instance: it is stored and raises the event again.
                If (Object.ReferenceEquals(Me.ErroreUltimaScansioneField, value) <> true) Then
                    Me.ErroreUltimaScansioneField = value
                    Me.RaisePropertyChanged("ErroreUltimaScansione")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Id() As String
            Get
                Return Me.IdField
            End Get
            Set
                ' Equal string literals are normally interned into one instance, so assigning the
                ' same literal twice raises only the first time. Two equal strings read from
                ' separate sources each count as a change.
                If (Object.ReferenceEquals(Me.IdField, value) <> true) Then
                    Me.IdField = value
                    Me.RaisePropertyChanged("Id")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' DataMemberAttribute keeps its default EmitDefaultValue, so a 0 here is still written out
        ''' on serialization rather than omitted.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdAzienda() As Integer
            Get
                Return Me.IdAziendaField
            End Get
            Set
                ' Integer.Equals compares values. On a fresh instance, assigning 0 raises no
                ' event, because the field already holds 0; assigning 5 then 5 again raises only
                ' once.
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
                ' Assigning Nothing when the field already holds Nothing is ignored, because
                ' ReferenceEquals returns True for two null references.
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
        Public Property NumeroScansioniInErrore() As Integer
            Get
                Return Me.NumeroScansioniInErroreField
            End Get
            Set
                ' The setter accepts any Integer, including negative numbers, and only the change
                ' test decides whether listeners hear about it.
                If (Me.NumeroScansioniInErroreField.Equals(value) <> true) Then
                    Me.NumeroScansioniInErroreField = value
                    Me.RaisePropertyChanged("NumeroScansioniInErrore")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Stato() As String
            Get
                Return Me.StatoField
            End Get
            Set
                ' Status text is stored verbatim. No set of allowed values is checked here, so any
                ' string, including an empty one, passes the comparison and is kept.
                If (Object.ReferenceEquals(Me.StatoField, value) <> true) Then
                    Me.StatoField = value
                    Me.RaisePropertyChanged("Stato")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Declared with the interface's handler type so that binding engines which look for
        ''' INotifyPropertyChanged can subscribe. In VB, handlers attach through AddHandler or
        ''' WithEvents and Handles.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so setters call this
        ''' unconditionally. Handlers run synchronously on the setter's thread after the field is
        ''' updated, and any exception they throw propagates out of the setter with the new value
        ''' already stored.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Serialized as LogSdC in the same XML namespace as the other two classes. One instance holds
    ''' a timestamp, several identifier and text values, and an array of DocTipologiaSdC, all behind
    ''' the same compare-then-notify setters.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="LogSdC", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK.SdC"),  _
     System.SerializableAttribute()>  _
    Public Class LogSdC
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' DataLog is a plain Date, not Nullable. A record received without it holds Date.MinValue,
        ''' and callers cannot tell a missing timestamp from that value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataLogField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As String
        
        ''' <summary>
        ''' IdAzienda is Nullable(Of Integer) here, unlike the Integer of the same name in
        ''' PdVAntivirusSdC. Code copying between the two classes must decide what Nothing becomes
        ''' there, since that class would read it as 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdAziendaField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' The array is held by reference. The getter returns the stored instance itself, so
        ''' callers can overwrite its elements without running the setter and without raising
        ''' PropertyChanged.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdDocOriginaleField() As DocTipologiaSdC
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdPdAField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdPdDField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdPdVField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdRdVField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdSetupField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdTransferFileField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdUtenteField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IpAddressClientField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LevelLogField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MessaggioField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NoteField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OperationIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OperazioneField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UtenteField As String
        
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
        ''' With no Order on any DataMemberAttribute, the serializer writes members in alphabetical
        ''' order of their names, not in declaration order. DataLog therefore comes first in the XML
        ''' and Utente last.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DataLog() As Date
            Get
                Return Me.DataLogField
            End Get
            Set
                ' Date.Equals compares ticks, so setting a timestamp equal to the stored one, even
                ' with a different Kind, changes nothing. On a new instance, assigning
                ' Date.MinValue is also ignored.
                If (Me.DataLogField.Equals(value) <> true) Then
                    Me.DataLogField = value
                    Me.RaisePropertyChanged("DataLog")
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
        Public Property IdAzienda() As System.Nullable(Of Integer)
            Get
                Return Me.IdAziendaField
            End Get
            Set
                ' Nothing and 0 are distinct here: moving from Nothing to 0 stores 0 and raises
                ' the event. Moving back from 0 to Nothing raises it again.
                If (Me.IdAziendaField.Equals(value) <> true) Then
                    Me.IdAziendaField = value
                    Me.RaisePropertyChanged("IdAzienda")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdDocOriginale() As DocTipologiaSdC()
            Get
                Return Me.IdDocOriginaleField
            End Get
            Set
                ' Only a different array instance counts as a change. Passing back the same array
                ' after editing its elements is ignored even though the contents differ, so assign
                ' a new array when listeners must be notified.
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
        Public Property IdPdD() As String
            Get
                Return Me.IdPdDField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IdPdDField, value) <> true) Then
                    Me.IdPdDField = value
                    Me.RaisePropertyChanged("IdPdD")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdPdV() As String
            Get
                Return Me.IdPdVField
            End Get
            Set
                ' Each identifier property follows the same rule: a new string instance replaces
                ' the stored one and notifies, while the very same instance does not.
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
        Public Property IdTransferFile() As String
            Get
                Return Me.IdTransferFileField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IdTransferFileField, value) <> true) Then
                    Me.IdTransferFileField = value
                    Me.RaisePropertyChanged("IdTransferFile")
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
        Public Property IpAddressClient() As String
            Get
                Return Me.IpAddressClientField
            End Get
            Set
                ' The setter does not check the address format. Any string, including Nothing or
                ' text that is not an address, is stored as given.
                If (Object.ReferenceEquals(Me.IpAddressClientField, value) <> true) Then
                    Me.IpAddressClientField = value
                    Me.RaisePropertyChanged("IpAddressClient")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LevelLog() As String
            Get
                Return Me.LevelLogField
            End Get
            Set
                ' The level is free text with no check against a fixed set of levels. Two levels
                ' that differ only in case are different strings and are both stored.
                If (Object.ReferenceEquals(Me.LevelLogField, value) <> true) Then
                    Me.LevelLogField = value
                    Me.RaisePropertyChanged("LevelLog")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Messaggio() As String
            Get
                Return Me.MessaggioField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MessaggioField, value) <> true) Then
                    Me.MessaggioField = value
                    Me.RaisePropertyChanged("Messaggio")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Note() As String
            Get
                Return Me.NoteField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NoteField, value) <> true) Then
                    Me.NoteField = value
                    Me.RaisePropertyChanged("Note")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OperationId() As String
            Get
                Return Me.OperationIdField
            End Get
            Set
                ' OperationId and Operazione are separate members, each serialized under its own
                ' name and compared independently. Setting one never changes or notifies the
                ' other.
                If (Object.ReferenceEquals(Me.OperationIdField, value) <> true) Then
                    Me.OperationIdField = value
                    Me.RaisePropertyChanged("OperationId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Operazione() As String
            Get
                Return Me.OperazioneField
            End Get
            Set
                If (Object.ReferenceEquals(Me.OperazioneField, value) <> true) Then
                    Me.OperazioneField = value
                    Me.RaisePropertyChanged("Operazione")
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
        ''' Each class declares its own event. Listeners must subscribe separately to every instance
        ''' they bind, and a handler on one record never hears changes on another.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The sub is Protected, so a derived class can raise notifications for properties it adds
        ''' through the same PropertyChanged event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Serialized as UtenteSoggettoSdC. The class mixes three plain Date fields with a Nullable
    ''' DataFine, so DataFine is the only date that can be absent, and no setter checks how the
    ''' dates relate to one another.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="UtenteSoggettoSdC", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK.SdC"),  _
     System.SerializableAttribute()>  _
    Public Class UtenteSoggettoSdC
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' A missing DataCreazione leaves Date.MinValue in this non-Nullable field, the same as on
        ''' an instance nobody has filled in.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataCreazioneField As Date
        
        ''' <summary>
        ''' Nullable, unlike the other three dates. Nothing and a real date are distinct values,
        ''' both for the change test and on the wire.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataFineField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataInizioField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataModificaField As Date
        
        ''' <summary>
        ''' Nullable(Of Integer) here as in LogSdC, so a company id can be left absent. In
        ''' PdVAntivirusSdC the same name is a plain Integer.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdAziendaField As System.Nullable(Of Integer)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdSetupField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdSoggettoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdUtenteCreazioneField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdUtenteModificaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RuoloField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SoggettoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UtenteCreazioneField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UtenteModificaField As String
        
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
                ' Setting DataCreazione does not update DataModifica or any other field. Each date
                ' changes and notifies only on its own assignment.
                If (Me.DataCreazioneField.Equals(value) <> true) Then
                    Me.DataCreazioneField = value
                    Me.RaisePropertyChanged("DataCreazione")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DataFine() As System.Nullable(Of Date)
            Get
                Return Me.DataFineField
            End Get
            Set
                ' Setting DataFine to a date earlier than DataInizio is accepted. The only test is
                ' whether the new Nullable value equals the stored one.
                If (Me.DataFineField.Equals(value) <> true) Then
                    Me.DataFineField = value
                    Me.RaisePropertyChanged("DataFine")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DataInizio() As Date
            Get
                Return Me.DataInizioField
            End Get
            Set
                ' Changing DataInizio does not re-check DataFine. The two values are stored and
                ' notified independently.
                If (Me.DataInizioField.Equals(value) <> true) Then
                    Me.DataInizioField = value
                    Me.RaisePropertyChanged("DataInizio")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DataModifica() As Date
            Get
                Return Me.DataModificaField
            End Get
            Set
                ' Assigning the same instant again, for example on a save with no edits, raises no
                ' event because Date.Equals finds the ticks unchanged.
                If (Me.DataModificaField.Equals(value) <> true) Then
                    Me.DataModificaField = value
                    Me.RaisePropertyChanged("DataModifica")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdAzienda() As System.Nullable(Of Integer)
            Get
                Return Me.IdAziendaField
            End Get
            Set
                ' Nullable.Equals treats Nothing as equal only to Nothing. Replacing Nothing with
                ' 7, then 7 with 7, raises the event once.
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
        Public Property IdSoggetto() As String
            Get
                Return Me.IdSoggettoField
            End Get
            Set
                ' IdSoggetto and Soggetto are set separately. The setter of one never fills or
                ' checks the other, so the two values can disagree.
                If (Object.ReferenceEquals(Me.IdSoggettoField, value) <> true) Then
                    Me.IdSoggettoField = value
                    Me.RaisePropertyChanged("IdSoggetto")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdUtenteCreazione() As String
            Get
                Return Me.IdUtenteCreazioneField
            End Get
            Set
                ' IdUtenteCreazione and UtenteCreazione, like the Modifica pair below, are
                ' independent strings with no link enforced between them.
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
        Public Property Ruolo() As String
            Get
                Return Me.RuoloField
            End Get
            Set
                ' The role is stored as free text. No fixed set of roles is checked, so any
                ' string, including Nothing, is accepted and compared by reference.
                If (Object.ReferenceEquals(Me.RuoloField, value) <> true) Then
                    Me.RuoloField = value
                    Me.RaisePropertyChanged("Ruolo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Soggetto() As String
            Get
                Return Me.SoggettoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SoggettoField, value) <> true) Then
                    Me.SoggettoField = value
                    Me.RaisePropertyChanged("Soggetto")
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
                ' The last property follows the same rule as the others. A freshly built equal
                ' string still counts as a change and notifies listeners.
                If (Object.ReferenceEquals(Me.UtenteModificaField, value) <> true) Then
                    Me.UtenteModificaField = value
                    Me.RaisePropertyChanged("UtenteModifica")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' PropertyChanged is raised only from the data setters above. Setting ExtensionData never
        ''' triggers it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The event args carry only the property name, not the old or new value. Handlers must
        ''' read the property again to learn what it now holds.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
