' Declares the data contract types that the DataContractSerializer maps to and from the service's
' XML: two repository records, one request record with no declared members, and several enums.
' Each class keeps received elements it does not declare in ExtensionData through
' IExtensibleDataObject, so an instance that is read and then sent back carries them along. Each
' data member setter stores the new value and raises PropertyChanged with the property's name only
' when the reference changes. The enums go on the wire as their member names, not their numbers.
' Each type's contract Name and Namespace must match the service's XML for reading and writing to
' succeed.
Option Strict On
Option Explicit On


Namespace AlnoDorFenbeNorPROD
    
    ''' <summary>
    ''' One entry of getRepositories: the id that createDocument takes and its display name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="RepositoryEntry", [Namespace]:="http://docs.oasis-open.org/ns/cmis/core/200908/"),  _
     System.SerializableAttribute()>  _
    Public Class RepositoryEntry
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized keeps extension data out of binary serialization, which
        ''' SerializableAttribute allows. Data contract serialization reaches it through the
        ''' ExtensionData property instead, so a binary copy loses any unknown elements.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets binary deserialization of a stream that lacks this field leave it
        ''' Nothing instead of failing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private repositoryIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private repositoryNameField As String
        
        ''' <summary>
        ''' Hidden from property grids. Its setter raises no PropertyChanged, so bound views never
        ''' see extension data being replaced.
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
        ''' DataMember sits on the property rather than the field, so the element name is the
        ''' property name "repositoryId". Deserialization also assigns through this setter, which
        ''' can raise PropertyChanged.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property repositoryId() As String
            Get
                Return Me.repositoryIdField
            End Get
            Set
                ' ReferenceEquals compares references, not text. Assigning "abc" when the field
                ' holds a different "abc" instance still raises the event, while assigning the
                ' same instance, or Nothing over Nothing, raises nothing.
                If (Object.ReferenceEquals(Me.repositoryIdField, value) <> true) Then
                    Me.repositoryIdField = value
                    Me.RaisePropertyChanged("repositoryId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property repositoryName() As String
            Get
                Return Me.repositoryNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.repositoryNameField, value) <> true) Then
                    Me.repositoryNameField = value
                    Me.RaisePropertyChanged("repositoryName")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent with no subscribers does nothing, so no null check is needed. Callers pass
        ''' the property name as a literal string, so renaming a property means updating that string
        ''' too, or handlers that filter by name will miss the change.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' What getRepositoryInfo reports of one repository: its id, its name and its capabilities.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="repositoryInfo", [Namespace]:="http://docs.oasis-open.org/ns/cmis/core/200908/"),  _
     System.SerializableAttribute()>  _
    Public Class repositoryInfo
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same layout as RepositoryEntry, with capabilities added. The element names come from the
        ''' property names in this class, not from RepositoryEntry.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private repositoryIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private repositoryNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private capabilitiesField As RepositoryCapabilities
        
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
        Public Property repositoryId() As String
            Get
                Return Me.repositoryIdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.repositoryIdField, value) <> true) Then
                    Me.repositoryIdField = value
                    Me.RaisePropertyChanged("repositoryId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property repositoryName() As String
            Get
                Return Me.repositoryNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.repositoryNameField, value) <> true) Then
                    Me.repositoryNameField = value
                    Me.RaisePropertyChanged("repositoryName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The element name is "capabilities", and its content is read as the
        ''' RepositoryCapabilities contract.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property capabilities() As RepositoryCapabilities
            Get
                Return Me.capabilitiesField
            End Get
            Set
                ' Only replacing the whole capabilities object raises PropertyChanged here.
                ' Changes made inside the object it points to do not reach this class's handlers.
                If (Object.ReferenceEquals(Me.capabilitiesField, value) <> true) Then
                    Me.capabilitiesField = value
                    Me.RaisePropertyChanged("capabilities")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request of requestCreatePdD. No member of it is set by this program; whatever the service
    ''' sends or expects beyond that travels in ExtensionData.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="RequestMassivePdDParam", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK.SdCInput"),  _
     System.SerializableAttribute()>  _
    Public Class RequestMassivePdDParam
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This field is the only state the class holds. A freshly created instance therefore
        ''' serializes as an empty element in its namespace, and only an instance that was
        ''' deserialized first sends content back out.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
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
        ''' The event exists to satisfy INotifyPropertyChanged. Only a derived class could raise it,
        ''' through the protected RaisePropertyChanged below.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' The published CMIS versioning states. createDocument2_VersionPolicies casts its Integer to
    ''' this enum, so 0 (none) is what the shorter createDocument forms send.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="versioningState", [Namespace]:="http://docs.oasis-open.org/ns/cmis/core/200908/")>  _
    Public Enum VersioningState
        
        ''' <summary>
        ''' EnumMember without a Value writes the member name, so none goes on the wire as the text
        ''' "none", not 0. Renaming a member changes the XML it reads and writes.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        none = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        checkedout = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        minor = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        major = 3
    End Enum
    
    ''' <summary>
    ''' none is 0 here, so an unset field or a default value of this type reads as none and
    ''' serializes as "none".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CapabilityAcl", [Namespace]:="http://docs.oasis-open.org/ns/cmis/core/200908/")>  _
    Public Enum CapabilityAcl
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        none = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        discover = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        manage = 2
    End Enum
    
    ''' <summary>
    ''' Unlike the other capability enums, this one puts none last. Its default value, 0, is
    ''' therefore anytime.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CapabilityContentStreamUpdates", [Namespace]:="http://docs.oasis-open.org/ns/cmis/core/200908/")>  _
    Public Enum CapabilityContentStreamUpdates
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        anytime = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        pwconly = 1
        
        ''' <summary>
        ''' An unset field of this type serializes as "anytime", not "none". Code testing for no
        ''' updates must compare with none by name, not with 0.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        none = 2
    End Enum
    
    ''' <summary>
    ''' The numbers only order the members in this process. A received "innerandouter" becomes 2
    ''' here because the member name matches, whatever number the service itself uses.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CapabilityJoin", [Namespace]:="http://docs.oasis-open.org/ns/cmis/core/200908/")>  _
    Public Enum CapabilityJoin
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        none = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        inneronly = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        innerandouter = 2
    End Enum
    
    ''' <summary>
    ''' With only two members, any other text received for this type makes deserialization throw a
    ''' SerializationException.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CapabilityRendition", [Namespace]:="http://docs.oasis-open.org/ns/cmis/core/200908/")>  _
    Public Enum CapabilityRendition
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        none = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        read = 1
    End Enum
    
    ''' <summary>
    ''' This enum and the CostantiSdC ones below are not part of the published standard, and no
    ''' member of theirs is read or set by this program: each lists only a few members, not the
    ''' service's whole list, so a value the service sends beyond them fails to deserialize.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="RelevantDocumentAgentType", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
    Public Enum RelevantDocumentAgentType
        
        ''' <summary>
        ''' The contract namespace here differs from the CostantiSdC enums below, so this type only
        ''' matches XML elements in its own namespace.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Produttore = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Utente = 1
    End Enum
    
    ''' <summary>
    ''' The contract Name keeps the dot in "CostantiSdC.SourceRevision" while the VB name drops it.
    ''' The serializer matches on the contract Name, so renaming the VB enum leaves the XML
    ''' unchanged, but editing Name breaks matching.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CostantiSdC.SourceRevision", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK")>  _
    Public Enum CostantiSdCSourceRevision
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PdV = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Documento = 1
    End Enum
    
    ''' <summary>
    ''' Nessuna is 0, so an unset field of this type means no change and serializes as "Nessuna".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CostantiSdC.TipoModificaPdV", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK")>  _
    Public Enum CostantiSdCTipoModificaPdV
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Nessuna = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Indice = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        File = 2
    End Enum
    
    ''' <summary>
    ''' Firma is 0, so a field of this type that was never assigned still goes out as "Firma".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CostantiSdC.TypeCheckFile", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK")>  _
    Public Enum CostantiSdCTypeCheckFile
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Firma = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Formato = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Hash = 2
    End Enum
    
    ''' <summary>
    ''' Indice and File also appear in CostantiSdCTipoModificaPdV but with other numbers: Indice is
    ''' 1 there and 0 here, File is 2 there and 1 here. Converting between the two enums by casting
    ''' the integer picks the wrong member, so convert by name instead.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CostantiSdC.TipoCheckDocumento", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK")>  _
    Public Enum CostantiSdCTipoCheckDocumento
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Indice = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        File = 1
    End Enum
End Namespace
