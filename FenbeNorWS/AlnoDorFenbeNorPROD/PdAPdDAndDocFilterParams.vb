' Defines five data contract types that carry filter and request parameters to a service through
' the DataContractSerializer, all under one shared contract namespace. Each class follows the same
' pattern. Private backing fields hold the values, and public DataMember properties expose them on
' the wire under the property names. Each DataMember setter raises PropertyChanged only when the
' new value differs from the stored one. Nullable dates, integers and booleans let a caller leave
' a criterion unset, while arrays and DocTipologiaSdC references are compared by identity rather
' than content. Unknown incoming members are kept in ExtensionData so they survive a
' read-modify-write round trip, and no class validates what it stores.
Option Strict On
Option Explicit On


Namespace AlnoDorFenbeNorPROD
    
    ''' <summary>
    ''' The contract Name and Namespace, not the VB class name, decide how the type appears in the
    ''' message, so changing either stops the service from matching it. DebuggerStepThrough makes
    ''' the debugger step over these members, and Serializable lets binary formatters handle the
    ''' type as well.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="FilterPdAParam", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK.SdCInput"),  _
     System.SerializableAttribute()>  _
    Public Class FilterPdAParam
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Excluded from binary serialization. The data contract serializer fills it through
        ''' IExtensibleDataObject instead, with any members received that this class does not
        ''' declare.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets binary deserialization accept a stream that lacks this field, leaving
        ''' it at Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataFineField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataInizioField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Stays Nothing until assigned; an empty array and Nothing are distinct values here.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdTipologiaField() As Long
        
        ''' <summary>
        ''' Hidden from property grids, and its setter raises no PropertyChanged, unlike the
        ''' DataMember properties.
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
        ''' With no Order on DataMember, the serializer writes members alphabetically by property
        ''' name, so DataFine precedes DataInizio whatever the declaration order. Nothing is written
        ''' as a nil element rather than omitted, because EmitDefaultValue keeps its default.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DataFine() As System.Nullable(Of Date)
            Get
                Return Me.DataFineField
            End Get
            Set
                ' Nullable.Equals treats two unset values as equal and otherwise compares the
                ' dates. Assigning Nothing over Nothing, or the same date twice, raises nothing,
                ' while going from Nothing to a date or between two different dates raises one
                ' event.
                If (Me.DataFineField.Equals(value) <> true) Then
                    Me.DataFineField = value
                    Me.RaisePropertyChanged("DataFine")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DataInizio() As System.Nullable(Of Date)
            Get
                Return Me.DataInizioField
            End Get
            Set
                If (Me.DataInizioField.Equals(value) <> true) Then
                    Me.DataInizioField = value
                    Me.RaisePropertyChanged("DataInizio")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Stores the caller's array itself, so later edits to its elements change what gets
        ''' serialized without any notification.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdTipologia() As Long()
            Get
                Return Me.IdTipologiaField
            End Get
            Set
                ' Compared by reference, not content. Assigning a new array {1, 2} over an
                ' existing {1, 2} still raises the event, while reassigning the same instance does
                ' not.
                If (Object.ReferenceEquals(Me.IdTipologiaField, value) <> true) Then
                    Me.IdTipologiaField = value
                    Me.RaisePropertyChanged("IdTipologia")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers run synchronously inside the setter after the field is updated, so they already
        ''' see the new value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so subclasses can raise notifications for their own properties. With no
        ''' handlers attached, RaiseEvent does nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries the widest set of optional criteria here. Every scalar is nullable, so an unset
    ''' criterion stays distinguishable from zero or False.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReportPdARequestParam", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK.SdCInput"),  _
     System.SerializableAttribute()>  _
    Public Class ReportPdARequestParam
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Anno, AnnoRiferimentoDoc and Mese accept any Integer with no range check, so a Mese of
        ''' 13 or 0 is stored and sent unchanged.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AnnoField As System.Nullable(Of Integer)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AnnoRiferimentoDocField As System.Nullable(Of Integer)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataFineField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataInizioField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DocumentiSensibiliField As System.Nullable(Of Boolean)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdTipologiaField() As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MeseField As System.Nullable(Of Integer)
        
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
        ''' The alphabetical wire order for this class is Anno, AnnoRiferimentoDoc, DataFine,
        ''' DataInizio, DocumentiSensibili, IdTipologia, Mese. Renaming a property changes both its
        ''' element name and its position.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Anno() As System.Nullable(Of Integer)
            Get
                Return Me.AnnoField
            End Get
            Set
                If (Me.AnnoField.Equals(value) <> true) Then
                    Me.AnnoField = value
                    Me.RaisePropertyChanged("Anno")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AnnoRiferimentoDoc() As System.Nullable(Of Integer)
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
        Public Property DataFine() As System.Nullable(Of Date)
            Get
                Return Me.DataFineField
            End Get
            Set
                If (Me.DataFineField.Equals(value) <> true) Then
                    Me.DataFineField = value
                    Me.RaisePropertyChanged("DataFine")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DataInizio() As System.Nullable(Of Date)
            Get
                Return Me.DataInizioField
            End Get
            Set
                If (Me.DataInizioField.Equals(value) <> true) Then
                    Me.DataInizioField = value
                    Me.RaisePropertyChanged("DataInizio")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Has three states: Nothing leaves the criterion unset, while True and False are sent
        ''' explicitly.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DocumentiSensibili() As System.Nullable(Of Boolean)
            Get
                Return Me.DocumentiSensibiliField
            End Get
            Set
                ' Assigning False to an unset field raises PropertyChanged, because Nothing and
                ' False compare unequal.
                If (Me.DocumentiSensibiliField.Equals(value) <> true) Then
                    Me.DocumentiSensibiliField = value
                    Me.RaisePropertyChanged("DocumentiSensibili")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same reference semantics as FilterPdAParam.IdTipologia. The two objects share an array
        ''' only if a caller assigns the same instance to both.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdTipologia() As Long()
            Get
                Return Me.IdTipologiaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IdTipologiaField, value) <> true) Then
                    Me.IdTipologiaField = value
                    Me.RaisePropertyChanged("IdTipologia")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Mese() As System.Nullable(Of Integer)
            Get
                Return Me.MeseField
            End Get
            Set
                If (Me.MeseField.Equals(value) <> true) Then
                    Me.MeseField = value
                    Me.RaisePropertyChanged("Mese")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds only two lists, one of DocTipologiaSdC items and one of strings, with no scalar
    ''' criteria. Both start as Nothing and are sent as given.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="RequestPdDParam", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK.SdCInput"),  _
     System.SerializableAttribute()>  _
    Public Class RequestPdDParam
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Elements are references to DocTipologiaSdC objects; this class neither examines nor
        ''' copies their contents.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ListIdDocField() As DocTipologiaSdC
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ListIdPdVField() As String
        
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
        Public Property ListIdDoc() As DocTipologiaSdC()
            Get
                Return Me.ListIdDocField
            End Get
            Set
                ' Replacing the array raises the event. Listeners hear about content changes only
                ' when a different array instance is assigned.
                If (Object.ReferenceEquals(Me.ListIdDocField, value) <> true) Then
                    Me.ListIdDocField = value
                    Me.RaisePropertyChanged("ListIdDoc")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ListIdPdV() As String()
            Get
                Return Me.ListIdPdVField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ListIdPdVField, value) <> true) Then
                    Me.ListIdPdVField = value
                    Me.RaisePropertyChanged("ListIdPdV")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Combines the two dates with a single DocTipologiaSdC and a string array. IdDoc is one object
    ''' here, whereas RequestPdDParam takes an array of them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="FilterPdDParam", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK.SdCInput"),  _
     System.SerializableAttribute()>  _
    Public Class FilterPdDParam
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataFineField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataInizioField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' A single reference, not an array; while Nothing it is written as a nil element.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdDocField As DocTipologiaSdC
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdPdVField() As String
        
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
        Public Property DataFine() As System.Nullable(Of Date)
            Get
                Return Me.DataFineField
            End Get
            Set
                If (Me.DataFineField.Equals(value) <> true) Then
                    Me.DataFineField = value
                    Me.RaisePropertyChanged("DataFine")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DataInizio() As System.Nullable(Of Date)
            Get
                Return Me.DataInizioField
            End Get
            Set
                If (Me.DataInizioField.Equals(value) <> true) Then
                    Me.DataInizioField = value
                    Me.RaisePropertyChanged("DataInizio")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdDoc() As DocTipologiaSdC
            Get
                Return Me.IdDocField
            End Get
            Set
                ' Identity check on the object. A different DocTipologiaSdC instance with matching
                ' contents still raises the event, and mutating the current instance raises
                ' nothing here.
                If (Object.ReferenceEquals(Me.IdDocField, value) <> true) Then
                    Me.IdDocField = value
                    Me.RaisePropertyChanged("IdDoc")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdPdV() As String()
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' KnownType registers ExportSearchDocParam, so the serializer accepts an instance of it
    ''' wherever a FilterDocParam is declared and records its contract name in the message. Without
    ''' the attribute, such an instance fails to serialize or deserialize.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="FilterDocParam", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK.SdCInput"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(ExportSearchDocParam)),  _
     System.SerializableAttribute()>  _
    Public Class FilterDocParam
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' A plain Boolean, not nullable. It defaults to False, is always written, and a message
        ''' lacking the member leaves it False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AllRevisionField As Boolean
        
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
        Public Property AllRevision() As Boolean
            Get
                Return Me.AllRevisionField
            End Get
            Set
                ' Setting True over False raises one event, and setting True again raises none.
                If (Me.AllRevisionField.Equals(value) <> true) Then
                    Me.AllRevisionField = value
                    Me.RaisePropertyChanged("AllRevision")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each class declares its own event and raiser with no shared base, so a change to
        ''' notification behaviour must be repeated in all five classes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
