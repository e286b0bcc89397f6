' Declares the parameter objects that are exchanged with a remote service through WCF data
' contract serialization: query filters, report requests and creation options. Each class holds
' private backing fields and exposes them as DataMember properties. Every setter compares the
' incoming value with the stored one, and only a change stores it and raises PropertyChanged, so
' bound UI or other listeners see edits. ExtensionData keeps elements the service sends that these
' classes do not declare, so they survive a receive-and-send round trip. The classes share no
' state and need no call order; callers fill properties and pass the object to a proxy.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization

Namespace AlnoDorFenbeNorPROD
    
    ''' <summary>
    ''' Filter contract whose Name and Namespace must match the service's contract exactly, or
    ''' members will not bind when sent or received. The namespace literal is split with &amp; _
    ''' only to wrap the line, and the concatenation yields one unbroken string. DebuggerStepThrough
    ''' makes the debugger step over these accessors.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="FilterPdVParam", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_Conservazion"& _ 
        "eSDK.SdCInput"),  _
     System.SerializableAttribute()>  _
    Public Class FilterPdVParam
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holder for unknown elements read by the data contract serializer. NonSerialized keeps it
        ''' out of the [Serializable] formatter path, so only the data contract route round-trips
        ''' it.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets a [Serializable] formatter deserialize an older payload that lacks
        ''' this field, leaving it Nothing instead of failing. The same attribute is on every data
        ''' field below.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AnnoRiferimentoDocField As System.Nullable(Of Integer)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AnnullatoField As System.Nullable(Of Boolean)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataFineField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataInizioField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdPdAField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdRdAVField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdRdVField As String
        
        ''' <summary>
        ''' Here IdTipologia is a single nullable Long, whereas ReportPdVRequestParam uses an array
        ''' of Long under the same member name; values are not interchangeable between the two
        ''' classes.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdTipologiaField As System.Nullable(Of Long)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdUtenteField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PdAGeneratoField As System.Nullable(Of Boolean)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RdAVGeneratoField As System.Nullable(Of Boolean)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RdVGeneratoField As System.Nullable(Of Boolean)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RevisionIdPdVField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RevisionIdPdVOriginField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RevisionLastField As System.Nullable(Of Boolean)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RevisionNumberField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Nullable enum, so Nothing can be told apart from the enum's zero member; any integer
        ''' cast to the enum is stored without a range check.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RevisionSourceField As System.Nullable(Of CostantiSdCSourceRevision)
        
        ''' <summary>
        ''' Browsable(false) hides this from property grids. Its setter raises no PropertyChanged,
        ''' unlike the data members.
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
        ''' With no Name or Order given, the wire element is named after the property, and the data
        ''' contract serializer emits members alphabetically, which is the order the properties
        ''' appear in here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AnnoRiferimentoDoc() As System.Nullable(Of Integer)
            Get
                Return Me.AnnoRiferimentoDocField
            End Get
            Set
                ' Nullable Equals returns True when both sides are Nothing or both hold equal
                ' values, so assigning Nothing over Nothing, or 2023 over 2023, stores nothing and
                ' raises no event; 2023 over Nothing raises one.
                If (Me.AnnoRiferimentoDocField.Equals(value) <> true) Then
                    Me.AnnoRiferimentoDocField = value
                    ' Raised after the field is assigned, so a handler that reads the property
                    ' sees the new value. The string must match the property name, so a rename
                    ' needs both changed.
                    Me.RaisePropertyChanged("AnnoRiferimentoDoc")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Annullato() As System.Nullable(Of Boolean)
            Get
                Return Me.AnnullatoField
            End Get
            Set
                ' Nullable(Of Boolean) has three states; moving from Nothing to False counts as a
                ' change and raises the event.
                If (Me.AnnullatoField.Equals(value) <> true) Then
                    Me.AnnullatoField = value
                    Me.RaisePropertyChanged("Annullato")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DataFine() As System.Nullable(Of Date)
            Get
                Return Me.DataFineField
            End Get
            Set
                ' Setters act independently; nothing here enforces an order between DataInizio and
                ' DataFine or checks that both are set.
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
        Public Property IdPdA() As String
            Get
                Return Me.IdPdAField
            End Get
            Set
                ' Strings are compared by reference, not content: assigning "A" when the field
                ' already holds a different instance containing "A" still reassigns and raises
                ' PropertyChanged, while reassigning the same instance raises nothing.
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
        Public Property IdTipologia() As System.Nullable(Of Long)
            Get
                Return Me.IdTipologiaField
            End Get
            Set
                ' Same Nullable equality as the other value members: 7 over 7 is no change,
                ' Nothing over 7 is a change.
                If (Me.IdTipologiaField.Equals(value) <> true) Then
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
        Public Property PdAGenerato() As System.Nullable(Of Boolean)
            Get
                Return Me.PdAGeneratoField
            End Get
            Set
                If (Me.PdAGeneratoField.Equals(value) <> true) Then
                    Me.PdAGeneratoField = value
                    Me.RaisePropertyChanged("PdAGenerato")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RdAVGenerato() As System.Nullable(Of Boolean)
            Get
                Return Me.RdAVGeneratoField
            End Get
            Set
                If (Me.RdAVGeneratoField.Equals(value) <> true) Then
                    Me.RdAVGeneratoField = value
                    Me.RaisePropertyChanged("RdAVGenerato")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RdVGenerato() As System.Nullable(Of Boolean)
            Get
                Return Me.RdVGeneratoField
            End Get
            Set
                If (Me.RdVGeneratoField.Equals(value) <> true) Then
                    Me.RdVGeneratoField = value
                    Me.RaisePropertyChanged("RdVGenerato")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RevisionIdPdV() As String
            Get
                Return Me.RevisionIdPdVField
            End Get
            Set
                ' Reference comparison as for the other strings, so an equal-content string built
                ' at runtime counts as a change.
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
                ' Any Integer is accepted, including zero and negatives; no range is checked
                ' before storing.
                If (Me.RevisionNumberField.Equals(value) <> true) Then
                    Me.RevisionNumberField = value
                    Me.RaisePropertyChanged("RevisionNumber")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RevisionSource() As System.Nullable(Of CostantiSdCSourceRevision)
            Get
                Return Me.RevisionSourceField
            End Get
            Set
                ' Equality compares the underlying enum values inside the Nullable, so the same
                ' member assigned twice raises only once.
                If (Me.RevisionSourceField.Equals(value) <> true) Then
                    Me.RevisionSourceField = value
                    Me.RaisePropertyChanged("RevisionSource")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners attach here; each successful setter raises it once with the changed property's
        ''' name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can raise notifications for members it adds with the same
        ''' pattern.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so objects built only for
            ' serialization pay no notification cost and cannot fail here for lack of listeners.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Report request contract with the same serialization and notification shape as
    ''' FilterPdVParam; it shares some member names with it but is a separate contract and type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReportPdVRequestParam", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_Conserv"& _ 
        "azioneSDK.SdCInput"),  _
     System.SerializableAttribute()>  _
    Public Class ReportPdVRequestParam
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Anno and AnnoRiferimentoDoc are distinct members; setting one never touches or notifies
        ''' the other.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AnnoField As System.Nullable(Of Integer)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AnnoRiferimentoDocField As System.Nullable(Of Integer)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataFineField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataInizioField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Nullable, so an unset value (Nothing) is serialized differently from an explicit False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DocumentiSensibiliField As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' Array field: Nothing and a zero-length array are different values on the wire and to the
        ''' setter.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdTipologiaField() As Long
        
        ''' <summary>
        ''' Accepts any Integer; for example 13 or 0 is stored without complaint.
        ''' </summary>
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Anno() As System.Nullable(Of Integer)
            Get
                Return Me.AnnoField
            End Get
            Set
                ' Nullable equality, as in FilterPdVParam: 5 over 5 raises nothing, 5 over Nothing
                ' raises.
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DocumentiSensibili() As System.Nullable(Of Boolean)
            Get
                Return Me.DocumentiSensibiliField
            End Get
            Set
                ' Nothing to True, True to False and False to Nothing each count as changes and
                ' raise the event.
                If (Me.DocumentiSensibiliField.Equals(value) <> true) Then
                    Me.DocumentiSensibiliField = value
                    Me.RaisePropertyChanged("DocumentiSensibili")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdTipologia() As Long()
            Get
                Return Me.IdTipologiaField
            End Get
            Set
                ' The array is compared by reference: changing an element in place (IdTipologia(0)
                ' = 4) raises no event because the reference is unchanged, while assigning a new
                ' array with identical contents does raise one. The array is stored as given, so
                ' later edits by the caller are visible through this property.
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
    ''' Pending-request filter contract; as elsewhere, the Name literal is split across lines only
    ''' for wrapping and joins into a single name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="FilterPendingRequestPara"& _ 
        "m", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK.Sd"& _ 
        "CInput"),  _
     System.SerializableAttribute()>  _
    Public Class FilterPendingRequestParam
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataFineField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataInizioField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' String arrays for status and type filters; Nothing and an empty array are distinct
        ''' states.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OpStatusField() As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OpTypesField() As String
        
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
                ' The date pair follows the same Nullable equality and independent-setter rule as
                ' in the other filter classes.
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
        Public Property OpStatus() As String()
            Get
                Return Me.OpStatusField
            End Get
            Set
                ' Reference comparison on the array: in-place element edits go unnoticed by
                ' listeners, replacing the array is reported.
                If (Object.ReferenceEquals(Me.OpStatusField, value) <> true) Then
                    Me.OpStatusField = value
                    Me.RaisePropertyChanged("OpStatus")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OpTypes() As String()
            Get
                Return Me.OpTypesField
            End Get
            Set
                ' Same array rule as OpStatus; assigning the same array instance twice raises only
                ' on the first change.
                If (Object.ReferenceEquals(Me.OpTypesField, value) <> true) Then
                    Me.OpTypesField = value
                    Me.RaisePropertyChanged("OpTypes")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Options contract with plain Boolean members rather than Nullable ones, so there is no unset
    ''' state and both flags are always sent.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CreateRdVOptionsParam", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_Conserv"& _ 
        "azioneSDK.SdCInput"),  _
     System.SerializableAttribute()>  _
    Public Class CreateRdVOptionsParam
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Non-nullable Boolean, so a fresh instance holds False and a payload missing this element
        ''' also leaves it False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IgnorePreviousErrorField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IgnoreSchedulerSettingsField As Boolean
        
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
        Public Property IgnorePreviousError() As Boolean
            Get
                Return Me.IgnorePreviousErrorField
            End Get
            Set
                ' Boolean Equals compares values; False over False raises nothing, True over False
                ' raises one event.
                If (Me.IgnorePreviousErrorField.Equals(value) <> true) Then
                    Me.IgnorePreviousErrorField = value
                    Me.RaisePropertyChanged("IgnorePreviousError")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IgnoreSchedulerSettings() As Boolean
            Get
                Return Me.IgnoreSchedulerSettingsField
            End Get
            Set
                ' Same value rule as IgnorePreviousError; the two flags are stored and notified
                ' independently.
                If (Me.IgnoreSchedulerSettingsField.Equals(value) <> true) Then
                    Me.IgnoreSchedulerSettingsField = value
                    Me.RaisePropertyChanged("IgnoreSchedulerSettings")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Same members and behaviour as CreateRdVOptionsParam, but a different contract name and a
    ''' separate type, so one cannot be passed where the other is expected.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CreatePdAOptionsParam", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_Conserv"& _ 
        "azioneSDK.SdCInput"),  _
     System.SerializableAttribute()>  _
    Public Class CreatePdAOptionsParam
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Unknown-element holder, kept out of [Serializable] formatting as in the other classes.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Defaults to False on a new instance and when the element is absent from a received
        ''' payload.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IgnorePreviousErrorField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IgnoreSchedulerSettingsField As Boolean
        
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
        Public Property IgnorePreviousError() As Boolean
            Get
                Return Me.IgnorePreviousErrorField
            End Get
            Set
                ' Value comparison on Boolean: only a real flip stores and raises the event.
                If (Me.IgnorePreviousErrorField.Equals(value) <> true) Then
                    Me.IgnorePreviousErrorField = value
                    Me.RaisePropertyChanged("IgnorePreviousError")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IgnoreSchedulerSettings() As Boolean
            Get
                Return Me.IgnoreSchedulerSettingsField
            End Get
            Set
                ' Independent of IgnorePreviousError; setting one flag never raises a notification
                ' for the other.
                If (Me.IgnoreSchedulerSettingsField.Equals(value) <> true) Then
                    Me.IgnoreSchedulerSettingsField = value
                    Me.RaisePropertyChanged("IgnoreSchedulerSettings")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Raised once per effective change by either setter, carrying that property's name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by both setters; it adds no state and only forwards the name to PropertyChanged.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
