' Defines data contracts that DataContractSerializer maps to and from the contract namespace given
' in each DataContractAttribute, so that service messages carrying user records, per-user
' permission entries, remaining-timestamp counts and document-type references can be read and
' written as objects. Each class pairs private backing fields with public properties. Each setter
' compares the incoming value with the stored one, stores it when it differs, and then raises
' PropertyChanged through a protected RaisePropertyChanged helper, so bound views can refresh.
' ExtensionData keeps elements the contract does not know, so they survive a read-then-write round
' trip. UtenteSdC holds an array of UtentePermessoSdC, and DocTipologiaPdVSdC extends
' DocTipologiaSdC, which registers it as a known type. Option Strict and Option Explicit require
' declared, typed variables, so narrowing conversions such as Long to Integer must be written out
' explicitly.
Option Strict On
Option Explicit On

Imports System
Imports System.Runtime.Serialization

Namespace AlnoDorFenbeNorPROD
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="RemainingTimestampsSdC", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK.SdC"),  _
     System.SerializableAttribute()>  _
    Partial Public Class RemainingTimestampsSdC
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds an Integer RemainingTimestamps count together with six string members.
        ''' extensionDataField is NonSerialized, so binary serialization through
        ''' SerializableAttribute skips it; the data contract serializer reaches it instead through
        ''' the ExtensionData property of IExtensibleDataObject.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets the binary formatter read streams that lack this field without
        ''' throwing, leaving it at its default. Every backing field in these classes carries it.
        ''' For data contract reads, absence is also allowed, because no DataMember sets IsRequired.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CodFiscaleField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CognomeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdSoggettoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NomeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PartIVAField As String
        
        ''' <summary>
        ''' An Integer, so it defaults to 0 when the message omits it; a reader cannot tell an
        ''' omitted count from a real count of zero.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RemainingTimestampsField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserNameMarcaField As String
        
        ''' <summary>
        ''' Receives the elements the deserializer found that match no DataMember, and hands them
        ''' back when the object is serialized again, so data from a newer contract is not lost on a
        ''' round trip. Browsable(False) hides it from property grids and designers.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                ' Unlike the data properties, this setter neither compares nor raises
                ' PropertyChanged, so replacing the extension bag is invisible to listeners.
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataMember is given no Name or Order, so the element is named after the property and
        ''' DataContractSerializer writes the members of a class in alphabetical order. Renaming a
        ''' property therefore changes both its element name and its position in the message.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CodFiscale() As String
            Get
                Return Me.CodFiscaleField
            End Get
            Set
                ' Compares references, not text. If CodFiscale holds "A" and a different String
                ' instance also holding "A" is assigned, the test is true, the field takes the new
                ' instance and the event still fires; assigning the very same instance, or Nothing
                ' over Nothing, does nothing.
                If (Object.ReferenceEquals(Me.CodFiscaleField, value) <> true) Then
                    Me.CodFiscaleField = value
                    ' Raised after the assignment, so a handler reading CodFiscale sees the new
                    ' value. The literal must match the property name exactly, or listeners that
                    ' filter by name will miss the change.
                    Me.RaisePropertyChanged("CodFiscale")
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
        Public Property IdSoggetto() As String
            Get
                Return Me.IdSoggettoField
            End Get
            Set
                ' Same reference test as the other strings; no trimming, format or length check is
                ' applied, so any string, including an empty one, is stored as given.
                If (Object.ReferenceEquals(Me.IdSoggettoField, value) <> true) Then
                    Me.IdSoggettoField = value
                    Me.RaisePropertyChanged("IdSoggetto")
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
        Public Property PartIVA() As String
            Get
                Return Me.PartIVAField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PartIVAField, value) <> true) Then
                    Me.PartIVAField = value
                    Me.RaisePropertyChanged("PartIVA")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RemainingTimestamps() As Integer
            Get
                Return Me.RemainingTimestampsField
            End Get
            Set
                ' Value comparison: with RemainingTimestamps at 5, assigning 5 leaves the field
                ' and listeners untouched, while assigning 4 stores it and raises the event once.
                ' There is no range check, so a negative count is stored as given.
                If (Me.RemainingTimestampsField.Equals(value) <> true) Then
                    Me.RemainingTimestampsField = value
                    Me.RaisePropertyChanged("RemainingTimestamps")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UserNameMarca() As String
            Get
                Return Me.UserNameMarcaField
            End Get
            Set
                ' Nothing is accepted like any other value; switching from a string to Nothing
                ' counts as a change and raises UserNameMarca.
                If (Object.ReferenceEquals(Me.UserNameMarcaField, value) <> true) Then
                    Me.UserNameMarcaField = value
                    Me.RaisePropertyChanged("UserNameMarca")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' VB generates a hidden PropertyChangedEvent delegate field for this event, and
        ''' RaisePropertyChanged reads that field directly. Handlers attach with AddHandler or a
        ''' Handles clause.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that derived contracts can raise the event for their own properties, as
        ''' DocTipologiaPdVSdC does for IdPdV. The setters call it only after the field has already
        ''' changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied to a local first. If another thread removes the last handler
            ' between the Nothing test and the call, the local still refers to the earlier
            ' invocation list, so the call does not throw NullReferenceException.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing and the call is skipped, so a setter
            ' then costs only the comparison and the store.
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the setter's thread, in subscription order. An
                ' exception thrown by a handler propagates out of the property setter, after the
                ' field has already been updated.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="UtenteSdC", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK.SdC"),  _
     System.SerializableAttribute()>  _
    Partial Public Class UtenteSdC
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Describes a user with contact details, creation and modification audit fields, three
        ''' Boolean role flags and an array of UtentePermessoSdC entries. It has its own
        ''' extensionDataField, which is kept out of binary serialization in the same way as in
        ''' RemainingTimestampsSdC.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CellulareField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CodiceFiscaleField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CognomeField As String
        
        ''' <summary>
        ''' Date is a value type, so an omitted DataCreazione arrives as Date.MinValue rather than
        ''' Nothing; code that tests for a missing creation date must compare against that value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataCreazioneField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataModificaField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EMailField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EMailPECField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdSoggettoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdUtenteCreazioneField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdUtenteModificaField As String
        
        ''' <summary>
        ''' The three role flags default to False when they are absent, so an omitted flag reads the
        ''' same as one sent as False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsAdminSdCUserField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsAdminUserField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsProducerUserField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NomeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PartitaIVAField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PartitaIVA_CodPaeseField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PasswordField As String
        
        ''' <summary>
        ''' Nothing and a zero-length array are distinct states here. A message without this element
        ''' leaves the field as Nothing, so code that iterates Permessi must test for Nothing first.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PermessiField() As UtentePermessoSdC
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RagioneSocialeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RuoloSoggettoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SoggettoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TelefonoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserNameField As String
        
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
                ' The same unconditional store as in RemainingTimestampsSdC; only the typed
                ' properties notify.
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Every String property in this class follows this pattern: a reference comparison, then
        ''' the store, then the event raised with the property's own name as a literal.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Cellulare() As String
            Get
                Return Me.CellulareField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CellulareField, value) <> true) Then
                    Me.CellulareField = value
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
                ' DateTime.Equals compares ticks only and ignores Kind. With DataCreazione holding
                ' a Local value, assigning the same ticks marked Utc keeps the old Kind in the
                ' field and raises nothing.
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
                ' The same tick comparison as DataCreazione, so a value even one tick later counts
                ' as a change and raises DataModifica.
                If (Me.DataModificaField.Equals(value) <> true) Then
                    Me.DataModificaField = value
                    Me.RaisePropertyChanged("DataModifica")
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
                If (Object.ReferenceEquals(Me.IdField, value) <> true) Then
                    Me.IdField = value
                    Me.RaisePropertyChanged("Id")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdSoggetto() As String
            Get
                Return Me.IdSoggettoField
            End Get
            Set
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
        Public Property IsAdminSdCUser() As Boolean
            Get
                Return Me.IsAdminSdCUserField
            End Get
            Set
                ' Boolean value comparison: setting True over True is ignored, and only a real
                ' flip from False to True or back stores the value and notifies.
                If (Me.IsAdminSdCUserField.Equals(value) <> true) Then
                    Me.IsAdminSdCUserField = value
                    Me.RaisePropertyChanged("IsAdminSdCUser")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsAdminUser() As Boolean
            Get
                Return Me.IsAdminUserField
            End Get
            Set
                If (Me.IsAdminUserField.Equals(value) <> true) Then
                    Me.IsAdminUserField = value
                    Me.RaisePropertyChanged("IsAdminUser")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsProducerUser() As Boolean
            Get
                Return Me.IsProducerUserField
            End Get
            Set
                If (Me.IsProducerUserField.Equals(value) <> true) Then
                    Me.IsProducerUserField = value
                    Me.RaisePropertyChanged("IsProducerUser")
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
        Public Property Password() As String
            Get
                Return Me.PasswordField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PasswordField, value) <> true) Then
                    Me.PasswordField = value
                    ' Raised under the name Password like any other member; the setter stores the
                    ' string exactly as given, with no transformation.
                    Me.RaisePropertyChanged("Password")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Permessi() As UtentePermessoSdC()
            Get
                Return Me.PermessiField
            End Get
            Set
                ' Compares array references. Replacing an element in place, as in Permessi(0) = x,
                ' raises nothing, because the array itself is unchanged. Assigning a new array
                ' raises Permessi even when its contents are identical, and so does assigning the
                ' result of ReDim Preserve back through the property.
                If (Object.ReferenceEquals(Me.PermessiField, value) <> true) Then
                    Me.PermessiField = value
                    Me.RaisePropertyChanged("Permessi")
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
        Public Property RuoloSoggetto() As String
            Get
                Return Me.RuoloSoggettoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.RuoloSoggettoField, value) <> true) Then
                    Me.RuoloSoggettoField = value
                    Me.RaisePropertyChanged("RuoloSoggetto")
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
        Public Property UserName() As String
            Get
                Return Me.UserNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UserNameField, value) <> true) Then
                    Me.UserNameField = value
                    Me.RaisePropertyChanged("UserName")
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
        ''' Subscribers to a UtenteSdC hear only that instance's own property changes. Changes
        ''' inside the UtentePermessoSdC objects held in Permessi raise their own events and do not
        ''' bubble up here.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Me.PropertyChangedEvent is the compiler-generated backing field; reading it into a
            ' local fixes the invocation list for this one call.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="UtentePermessoSdC", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK.SdC"),  _
     System.SerializableAttribute()>  _
    Partial Public Class UtentePermessoSdC
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' One permission entry held in UtenteSdC.Permessi: an Integer IdAzienda and four strings.
        ''' The entry holds no reference back to the UtenteSdC that contains it.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' An Integer, so a missing IdAzienda arrives as 0. With Option Strict on, assigning a Long
        ''' here needs an explicit conversion such as CInt, which throws OverflowException outside
        ''' the Integer range.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdAziendaField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdSetupField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdSoggettoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RuoloSoggettoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SoggettoField As String
        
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
        Public Property IdAzienda() As Integer
            Get
                Return Me.IdAziendaField
            End Get
            Set
                ' Value comparison, so reassigning the current number is silent, and only a
                ' different number raises IdAzienda.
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
                ' IdSetup is a String compared by reference, unlike the numeric IdAzienda above,
                ' so an equal-text but distinct instance still counts as a change.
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
                If (Object.ReferenceEquals(Me.IdSoggettoField, value) <> true) Then
                    Me.IdSoggettoField = value
                    Me.RaisePropertyChanged("IdSoggetto")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RuoloSoggetto() As String
            Get
                Return Me.RuoloSoggettoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.RuoloSoggettoField, value) <> true) Then
                    Me.RuoloSoggettoField = value
                    Me.RaisePropertyChanged("RuoloSoggetto")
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DocTipologiaSdC", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK.SdC"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DocTipologiaPdVSdC)),  _
     System.SerializableAttribute()>  _
    Partial Public Class DocTipologiaSdC
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Base contract that names a document type by a Long IdTipologia plus an IdDocOriginale
        ''' string. KnownType(DocTipologiaPdVSdC) on the class lets the serializer accept the
        ''' derived contract, marked with xsi:type, wherever a DocTipologiaSdC is declared; without
        ''' it, such a message fails to deserialize.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdDocOriginaleField As String
        
        ''' <summary>
        ''' A Long rather than an Integer, so values above 2,147,483,647 fit; an omitted IdTipologia
        ''' deserializes as 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdTipologiaField As Long
        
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
        Public Property IdDocOriginale() As String
            Get
                Return Me.IdDocOriginaleField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IdDocOriginaleField, value) <> true) Then
                    Me.IdDocOriginaleField = value
                    Me.RaisePropertyChanged("IdDocOriginale")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdTipologia() As Long
            Get
                Return Me.IdTipologiaField
            End Get
            Set
                ' Long.Equals compares values: with IdTipologia at 7, assigning 7L is ignored,
                ' while 8L is stored and raises IdTipologia.
                If (Me.IdTipologiaField.Equals(value) <> true) Then
                    Me.IdTipologiaField = value
                    Me.RaisePropertyChanged("IdTipologia")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected and shared with DocTipologiaPdVSdC, whose IdPdV setter calls it. The event it
        ''' raises is the one declared here, so a subscriber to a derived instance hears both base
        ''' and derived changes through the same handler.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The same local copy of the hidden delegate as in the other classes, so removing a
            ' handler on another thread cannot make this call throw.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DocTipologiaPdVSdC", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK.SdC"),  _
     System.SerializableAttribute()>  _
    Partial Public Class DocTipologiaPdVSdC
        Inherits FenbeNorWS.AlnoDorFenbeNorPROD.DocTipologiaSdC
        
        ''' <summary>
        ''' Adds one string, IdPdV, to DocTipologiaSdC. It inherits ExtensionData, the
        ''' PropertyChanged event and RaisePropertyChanged, so it declares no extension field or
        ''' event of its own. On the wire, the base members come before IdPdV, because
        ''' DataContractSerializer writes base-class members first.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdPdVField As String
        
        ''' <summary>
        ''' A message read as plain DocTipologiaSdC carries no IdPdV element. When the derived type
        ''' is read, a missing IdPdV leaves the field as Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdPdV() As String
            Get
                Return Me.IdPdVField
            End Get
            Set
                ' The same reference comparison as the base's string properties, so a new string
                ' with equal text still stores and raises IdPdV.
                If (Object.ReferenceEquals(Me.IdPdVField, value) <> true) Then
                    Me.IdPdVField = value
                    ' RaisePropertyChanged resolves to the inherited Protected Sub, so the sender
                    ' passed to handlers is this DocTipologiaPdVSdC instance, and the name given
                    ' is IdPdV.
                    Me.RaisePropertyChanged("IdPdV")
                End If
            End Set
        End Property
    End Class
End Namespace
