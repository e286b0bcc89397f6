' Defines serializable data-contract types that carry repository capability flags, permission
' definitions and mappings, and service error details between client and service. Each class keeps
' its values in private fields behind public properties, and the serializer reads and writes those
' properties by their contract names. Each setter stores a new value and raises PropertyChanged
' only when it differs from the current one, so bound listeners see each real change once. Members
' the contract does not know are kept in ExtensionData so a received object can be sent back
' without losing them. RepositoryServiceErrorData adds nothing to its base; it exists so its own
' contract name can appear on the wire.
Option Strict On
Option Explicit On


Namespace AlnoDorFenbeNorPROD
    
    ''' <summary>
    ''' The DataContract name and namespace, not the CLR class name, decide which XML element maps
    ''' here. Changing either breaks exchange with the other side, while renaming the class does
    ''' not. The Serializable attribute lets the same type also go through formatter-based
    ''' serialization.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="RepositoryCapabilities", [Namespace]:="http://docs.oasis-open.org/ns/cmis/core/200908/"),  _
     System.SerializableAttribute()>  _
    Public Class RepositoryCapabilities
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Excluded from formatter-based serialization. It is filled and read only through the
        ''' data-contract ExtensionData property.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets formatter-based deserialization succeed when a stream lacks this
        ''' field; the field then keeps its type's default value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private capabilityACLField As CapabilityAcl
        
        ''' <summary>
        ''' Like every Boolean capability here, this reads False when the incoming message omits the
        ''' member, so False can mean either "not supported" or "not sent".
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private capabilityAllVersionsSearchableField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private capabilityChangesField As CapabilityChanges
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private capabilityContentStreamUpdatabilityField As CapabilityContentStreamUpdates
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private capabilityGetDescendantsField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private capabilityGetFolderTreeField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private capabilityJoinField As CapabilityJoin
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private capabilityMultifilingField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private capabilityPWCSearchableField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private capabilityPWCUpdatableField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private capabilityQueryField As CapabilityQuery
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private capabilityRenditionsField As CapabilityRendition
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private capabilityUnfilingField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private capabilityVersionSpecificFilingField As Boolean
        
        ''' <summary>
        ''' The data-contract serializer stores elements it cannot map to a member here on read and
        ''' writes them back on write. Clearing or replacing it drops those unknown members from any
        ''' object that is sent back.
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
        ''' With no Name given, the wire member name is the property name, including its lowercase
        ''' first letter. Renaming the property changes the contract.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property capabilityACL() As CapabilityAcl
            Get
                Return Me.capabilityACLField
            End Get
            Set
                ' The current value is compared with Equals before assigning, so setting the same
                ' value again neither writes the field nor raises PropertyChanged.
                If (Me.capabilityACLField.Equals(value) <> true) Then
                    Me.capabilityACLField = value
                    ' Raised after the field is updated, so a handler that reads the property sees
                    ' the new value.
                    Me.RaisePropertyChanged("capabilityACL")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property capabilityAllVersionsSearchable() As Boolean
            Get
                Return Me.capabilityAllVersionsSearchableField
            End Get
            Set
                ' Trace: with the field False, setting False fails the check and nothing happens;
                ' setting True stores True and raises one event named
                ' "capabilityAllVersionsSearchable".
                If (Me.capabilityAllVersionsSearchableField.Equals(value) <> true) Then
                    Me.capabilityAllVersionsSearchableField = value
                    Me.RaisePropertyChanged("capabilityAllVersionsSearchable")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property capabilityChanges() As CapabilityChanges
            Get
                Return Me.capabilityChangesField
            End Get
            Set
                If (Me.capabilityChangesField.Equals(value) <> true) Then
                    Me.capabilityChangesField = value
                    ' The string passed must match the property name exactly, or listeners
                    ' filtering by name will miss the change.
                    Me.RaisePropertyChanged("capabilityChanges")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property capabilityContentStreamUpdatability() As CapabilityContentStreamUpdates
            Get
                Return Me.capabilityContentStreamUpdatabilityField
            End Get
            Set
                ' Same compare-then-notify pattern as the other setters; the deserializer also
                ' goes through this setter, so incoming values can raise events on a fresh object
                ' too.
                If (Me.capabilityContentStreamUpdatabilityField.Equals(value) <> true) Then
                    Me.capabilityContentStreamUpdatabilityField = value
                    Me.RaisePropertyChanged("capabilityContentStreamUpdatability")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property capabilityGetDescendants() As Boolean
            Get
                Return Me.capabilityGetDescendantsField
            End Get
            Set
                If (Me.capabilityGetDescendantsField.Equals(value) <> true) Then
                    Me.capabilityGetDescendantsField = value
                    ' The event carries only the property name, not the old or new value; a
                    ' handler must read the property to learn the new state.
                    Me.RaisePropertyChanged("capabilityGetDescendants")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property capabilityGetFolderTree() As Boolean
            Get
                Return Me.capabilityGetFolderTreeField
            End Get
            Set
                If (Me.capabilityGetFolderTreeField.Equals(value) <> true) Then
                    Me.capabilityGetFolderTreeField = value
                    Me.RaisePropertyChanged("capabilityGetFolderTree")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property capabilityJoin() As CapabilityJoin
            Get
                Return Me.capabilityJoinField
            End Get
            Set
                If (Me.capabilityJoinField.Equals(value) <> true) Then
                    Me.capabilityJoinField = value
                    Me.RaisePropertyChanged("capabilityJoin")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property capabilityMultifiling() As Boolean
            Get
                Return Me.capabilityMultifilingField
            End Get
            Set
                ' Setting True twice in a row raises the event once, on the first assignment only.
                If (Me.capabilityMultifilingField.Equals(value) <> true) Then
                    Me.capabilityMultifilingField = value
                    Me.RaisePropertyChanged("capabilityMultifiling")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property capabilityPWCSearchable() As Boolean
            Get
                Return Me.capabilityPWCSearchableField
            End Get
            Set
                If (Me.capabilityPWCSearchableField.Equals(value) <> true) Then
                    Me.capabilityPWCSearchableField = value
                    Me.RaisePropertyChanged("capabilityPWCSearchable")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property capabilityPWCUpdatable() As Boolean
            Get
                Return Me.capabilityPWCUpdatableField
            End Get
            Set
                If (Me.capabilityPWCUpdatableField.Equals(value) <> true) Then
                    Me.capabilityPWCUpdatableField = value
                    Me.RaisePropertyChanged("capabilityPWCUpdatable")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property capabilityQuery() As CapabilityQuery
            Get
                Return Me.capabilityQueryField
            End Get
            Set
                ' Equals here uses the CapabilityQuery type's own equality, so "same value" means
                ' whatever that type's Equals decides.
                If (Me.capabilityQueryField.Equals(value) <> true) Then
                    Me.capabilityQueryField = value
                    Me.RaisePropertyChanged("capabilityQuery")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property capabilityRenditions() As CapabilityRendition
            Get
                Return Me.capabilityRenditionsField
            End Get
            Set
                If (Me.capabilityRenditionsField.Equals(value) <> true) Then
                    Me.capabilityRenditionsField = value
                    Me.RaisePropertyChanged("capabilityRenditions")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property capabilityUnfiling() As Boolean
            Get
                Return Me.capabilityUnfilingField
            End Get
            Set
                If (Me.capabilityUnfilingField.Equals(value) <> true) Then
                    Me.capabilityUnfilingField = value
                    Me.RaisePropertyChanged("capabilityUnfiling")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property capabilityVersionSpecificFiling() As Boolean
            Get
                Return Me.capabilityVersionSpecificFilingField
            End Get
            Set
                If (Me.capabilityVersionSpecificFilingField.Equals(value) <> true) Then
                    Me.capabilityVersionSpecificFilingField = value
                    Me.RaisePropertyChanged("capabilityVersionSpecificFiling")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Declared separately in each class, so a handler attached to one instance hears only that
        ''' instance's changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so derived classes can raise the event with their own property names. Handlers
        ''' run synchronously on the thread that called the setter. RaiseEvent does nothing when no
        ''' handler is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Pairs a permission string with its description. It uses the same contract namespace as
    ''' RepositoryCapabilities, so both belong to one schema.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PermissionDefinition", [Namespace]:="http://docs.oasis-open.org/ns/cmis/core/200908/"),  _
     System.SerializableAttribute()>  _
    Public Class PermissionDefinition
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Null when the member is absent from the incoming message; String fields here are never
        ''' defaulted to an empty string.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private descriptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private permissionField As String
        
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
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                ' String fields are compared by reference, not by text. Assigning a different
                ' instance with the same characters raises the event, while assigning Nothing when
                ' the field is already Nothing does not.
                If (Object.ReferenceEquals(Me.descriptionField, value) <> true) Then
                    Me.descriptionField = value
                    Me.RaisePropertyChanged("description")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property permission() As String
            Get
                Return Me.permissionField
            End Get
            Set
                ' As with description, a change is detected by reference identity, so a string
                ' built at run time with equal text still counts as a change.
                If (Object.ReferenceEquals(Me.permissionField, value) <> true) Then
                    Me.permissionField = value
                    Me.RaisePropertyChanged("permission")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Links one AllowableActionsKey to the permission strings that grant it; the array can hold
    ''' any number of entries, including none.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PermissionMapping", [Namespace]:="http://docs.oasis-open.org/ns/cmis/core/200908/"),  _
     System.SerializableAttribute()>  _
    Public Class PermissionMapping
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Compared with Equals in the key setter, unlike the string array beside it, which is
        ''' compared by reference.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private keyField As AllowableActionsKey
        
        ''' <summary>
        ''' Holds the caller's array itself; the setter stores the reference it is given without
        ''' copying it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private permissionField() As String
        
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
        Public Property key() As AllowableActionsKey
            Get
                Return Me.keyField
            End Get
            Set
                If (Me.keyField.Equals(value) <> true) Then
                    Me.keyField = value
                    Me.RaisePropertyChanged("key")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property permission() As String()
            Get
                Return Me.permissionField
            End Get
            Set
                ' Only assigning a different array raises the event. Changing elements inside the
                ' current array updates the data silently, so to notify listeners a new array must
                ' be assigned.
                If (Object.ReferenceEquals(Me.permissionField, value) <> true) Then
                    Me.permissionField = value
                    Me.RaisePropertyChanged("permission")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' KnownType registers RepositoryServiceErrorData so the serializer can deserialize that
    ''' derived type where this base type is declared. Without it, a derived instance on the wire
    ''' would fail to deserialize. The contract name contains a dot and lives in a different
    ''' namespace from the three types above.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="UtilService.ErrorDataCommon", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(RepositoryServiceErrorData))>  _
    Public Class UtilServiceErrorDataCommon
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' The fields and properties here start with an uppercase letter, and the wire names follow
        ''' the property names, so the casing must stay as it is for messages to match.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DetailedInformationField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReasonField As String
        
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
        Public Property DetailedInformation() As String
            Get
                Return Me.DetailedInformationField
            End Get
            Set
                ' Reference comparison again: replacing the text with an equal but separate string
                ' still raises "DetailedInformation".
                If (Object.ReferenceEquals(Me.DetailedInformationField, value) <> true) Then
                    Me.DetailedInformationField = value
                    Me.RaisePropertyChanged("DetailedInformation")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Reason() As String
            Get
                Return Me.ReasonField
            End Get
            Set
                ' Reason and DetailedInformation raise their events independently, so setting both
                ' produces two events in assignment order.
                If (Object.ReferenceEquals(Me.ReasonField, value) <> true) Then
                    Me.ReasonField = value
                    Me.RaisePropertyChanged("Reason")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Inherits both error fields, ExtensionData and change notification unchanged. Only its
    ''' contract name differs, which lets the receiver tell this error kind apart from the base.
    ''' Adding members here would need DataMember attributes to reach the wire.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione"),  _
     System.SerializableAttribute()>  _
    Public Class RepositoryServiceErrorData
        Inherits UtilServiceErrorDataCommon
        
    End Class
End Namespace
