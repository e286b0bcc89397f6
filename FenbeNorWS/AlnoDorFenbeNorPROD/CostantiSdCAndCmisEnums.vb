' Declares enumerations that travel to and from a remote service through data-contract
' serialization. Five carry constants from one contract namespace: comparison operators, file and
' document check outcomes, file kinds and index value types. Four mirror CMIS core types:
' allowable-action keys, base object type ids, and change and query capabilities. Each member is
' written and read by its contract name, never by its number, so the names and EnumMember values
' here must match the service's contract exactly. None of these types refers to another.
Option Strict On
Option Explicit On


Namespace AlnoDorFenbeNorPROD
    
    ''' <summary>
    ''' The serializer matches the contract Name and Namespace, not the VB type name. The enum can
    ''' be renamed in code, but the Name string, including its dot, must stay as written. The same
    ''' holds for every enum in this file.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CostantiSdC.ComparisonOperator", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK")>  _
    Public Enum CostantiSdCComparisonOperator
        
        ''' <summary>
        ''' EnumMemberAttribute without a Value serializes the member under its own identifier, so
        ''' Equal is sent as "Equal". The number 0 only matters inside this program, for casts or
        ''' stored integers.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Equal = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        GreaterThan = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        GreaterThanOrEqual = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        LessThan = 3
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        LessThanOrEqual = 4
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CostantiSdC.ResultCheckFile", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK")>  _
    Public Enum CostantiSdCResultCheckFile
        
        ''' <summary>
        ''' Zero is also the default of any unassigned field of this type, so a ResultCheckFile that
        ''' was never set reads and serializes as OK. Code that must tell "not checked" from success
        ''' cannot rely on this field alone.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        OK = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        MissingFile = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        IntegrityFail = 2
        
        ''' <summary>
        ''' The brackets only escape the VB keyword. The wire name is the plain text "Error".
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        [Error] = 3
        
        ''' <summary>
        ''' EmptyFile has no counterpart in CostantiSdCEsitoCheckDocumento. Casting value 4 into
        ''' that type yields an undefined value rather than failing.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        EmptyFile = 4
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CostantiSdC.EsitoCheckDocumento", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK")>  _
    Public Enum CostantiSdCEsitoCheckDocumento
        
        ''' <summary>
        ''' Positions 0 to 3 line up with CostantiSdCResultCheckFile, so a numeric cast between the
        ''' two keeps the meaning for those four values. The names differ, though (OK versus
        ''' Positivo), so converting by name with Enum.Parse fails. As in the other enum, an unset
        ''' field defaults to Positivo.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Positivo = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        FileMancante = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        FileNonIntegro = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Errore = 3
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CostantiSdC.TipoFileSdC", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK")>  _
    Public Enum CostantiSdCTipoFileSdC
        
        ''' <summary>
        ''' Member names are matched case-sensitively when reading. A response that carries a file
        ''' kind not listed here makes deserialization fail, so any new kind on the service side
        ''' needs a member added here.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PdV = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Doc = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        AllegatoPdDPre = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        DetachedTimeStamp = 3
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        RdV = 4
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        RdAV = 5
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PdA = 6
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PdD = 7
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CostantiSdC.IndexTypes", [Namespace]:="http://schemas.datacontract.org/2004/07/SdC_ConservazioneSDK")>  _
    Public Enum CostantiSdCIndexTypes
        
        ''' <summary>
        ''' Boolean, Double, Date and String are bracketed because they are VB keywords. They still
        ''' serialize as "Boolean", "Double", "Date" and "String". Int32 and Int64 are not keywords
        ''' and need no brackets.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        [Boolean] = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        [Double] = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        [Date] = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        DateTimeUTC = 3
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        [String] = 4
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Int32 = 5
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Int64 = 6
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Currency = 7
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AllowableActionsKey", [Namespace]:="http://docs.oasis-open.org/ns/cmis/core/200908/")>  _
    Public Enum AllowableActionsKey
        
        ''' <summary>
        ''' The Value is needed because the contract names contain a dot, which a VB identifier
        ''' cannot. For example, canGetDescendentsFolder is written as "canGetDescendents.Folder",
        ''' and that text maps back to the member when read. Removing the Value would send
        ''' "canGetDescendentsFolder", which the contract does not define.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute(Value:="canGetDescendents.Folder")>  _
        canGetDescendentsFolder = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute(Value:="canGetChildren.Folder")>  _
        canGetChildrenFolder = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute(Value:="canGetParents.Folder")>  _
        canGetParentsFolder = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute(Value:="canGetFolderParent.Object")>  _
        canGetFolderParentObject = 3
        
        <System.Runtime.Serialization.EnumMemberAttribute(Value:="canCreateDocument.Type")>  _
        canCreateDocumentType = 4
        
        <System.Runtime.Serialization.EnumMemberAttribute(Value:="canCreateDocument.Folder")>  _
        canCreateDocumentFolder = 5
        
        <System.Runtime.Serialization.EnumMemberAttribute(Value:="canCreateFolder.Type")>  _
        canCreateFolderType = 6
        
        <System.Runtime.Serialization.EnumMemberAttribute(Value:="canCreateFolder.Folder")>  _
        canCreateFolderFolder = 7
        
        <System.Runtime.Serialization.EnumMemberAttribute(Value:="canCreateRelationship.Type")>  _
        canCreateRelationshipType = 8
        
        <System.Runtime.Serialization.EnumMemberAttribute(Value:="canCreateRelationship.Source")>  _
        canCreateRelationshipSource = 9
        
        <System.Runtime.Serialization.EnumMemberAttribute(Value:="canCreateRelationship.Target")>  _
        canCreateRelationshipTarget = 10
        
        <System.Runtime.Serialization.EnumMemberAttribute(Value:="canCreatePolicy.Type")>  _
        canCreatePolicyType = 11
        
        <System.Runtime.Serialization.EnumMemberAttribute(Value:="canGetProperties.Object")>  _
        canGetPropertiesObject = 12
        
        <System.Runtime.Serialization.EnumMemberAttribute(Value:="canViewContent.Object")>  _
        canViewContentObject = 13
        
        <System.Runtime.Serialization.EnumMemberAttribute(Value:="canUpdateProperties.Object")>  _
        canUpdatePropertiesObject = 14
        
        <System.Runtime.Serialization.EnumMemberAttribute(Value:="canMove.Object")>  _
        canMoveObject = 15
        
        ''' <summary>
        ''' The numbers merely follow declaration order, here Target before Source. Because the wire
        ''' carries the Value strings, reordering members would not change the XML, but it would
        ''' change any integer that was cast or stored elsewhere.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute(Value:="canMove.Target")>  _
        canMoveTarget = 16
        
        <System.Runtime.Serialization.EnumMemberAttribute(Value:="canMove.Source")>  _
        canMoveSource = 17
        
        <System.Runtime.Serialization.EnumMemberAttribute(Value:="canDelete.Object")>  _
        canDeleteObject = 18
        
        <System.Runtime.Serialization.EnumMemberAttribute(Value:="canDeleteTree.Folder")>  _
        canDeleteTreeFolder = 19
        
        <System.Runtime.Serialization.EnumMemberAttribute(Value:="canSetContent.Document")>  _
        canSetContentDocument = 20
        
        <System.Runtime.Serialization.EnumMemberAttribute(Value:="canDeleteContent.Document")>  _
        canDeleteContentDocument = 21
        
        <System.Runtime.Serialization.EnumMemberAttribute(Value:="canAddToFolder.Object")>  _
        canAddToFolderObject = 22
        
        <System.Runtime.Serialization.EnumMemberAttribute(Value:="canAddToFolder.Folder")>  _
        canAddToFolderFolder = 23
        
        <System.Runtime.Serialization.EnumMemberAttribute(Value:="canRemoveFromFolder.Object")>  _
        canRemoveFromFolderObject = 24
        
        <System.Runtime.Serialization.EnumMemberAttribute(Value:="canRemoveFromFolder.Folder")>  _
        canRemoveFromFolderFolder = 25
        
        <System.Runtime.Serialization.EnumMemberAttribute(Value:="canCheckout.Document")>  _
        canCheckoutDocument = 26
        
        <System.Runtime.Serialization.EnumMemberAttribute(Value:="canCancelCheckout.Document")>  _
        canCancelCheckoutDocument = 27
        
        <System.Runtime.Serialization.EnumMemberAttribute(Value:="canCheckin.Document")>  _
        canCheckinDocument = 28
        
        <System.Runtime.Serialization.EnumMemberAttribute(Value:="canGetAllVersions.VersionSeries")>  _
        canGetAllVersionsVersionSeries = 29
        
        <System.Runtime.Serialization.EnumMemberAttribute(Value:="canGetObjectRelationships.Object")>  _
        canGetObjectRelationshipsObject = 30
        
        <System.Runtime.Serialization.EnumMemberAttribute(Value:="canAddPolicy.Object")>  _
        canAddPolicyObject = 31
        
        <System.Runtime.Serialization.EnumMemberAttribute(Value:="canAddPolicy.Policy")>  _
        canAddPolicyPolicy = 32
        
        <System.Runtime.Serialization.EnumMemberAttribute(Value:="canRemovePolicy.Object")>  _
        canRemovePolicyObject = 33
        
        <System.Runtime.Serialization.EnumMemberAttribute(Value:="canRemovePolicy.Policy")>  _
        canRemovePolicyPolicy = 34
        
        <System.Runtime.Serialization.EnumMemberAttribute(Value:="canGetAppliedPolicies.Object")>  _
        canGetAppliedPoliciesObject = 35
        
        <System.Runtime.Serialization.EnumMemberAttribute(Value:="canGetACL.Object")>  _
        canGetACLObject = 36
        
        <System.Runtime.Serialization.EnumMemberAttribute(Value:="canApplyACL.Object")>  _
        canApplyACLObject = 37
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BaseObjectTypeId", [Namespace]:="http://docs.oasis-open.org/ns/cmis/core/200908/")>  _
    Public Enum BaseObjectTypeId
        
        ''' <summary>
        ''' The Value is needed because of the colon. For example, cmisdocument is written as
        ''' "cmis:document". An unset field of this type defaults to cmisdocument, since that member
        ''' is 0.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute(Value:="cmis:document")>  _
        cmisdocument = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute(Value:="cmis:folder")>  _
        cmisfolder = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute(Value:="cmis:relationship")>  _
        cmisrelationship = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute(Value:="cmis:policy")>  _
        cmispolicy = 3
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CapabilityChanges", [Namespace]:="http://docs.oasis-open.org/ns/cmis/core/200908/")>  _
    Public Enum CapabilityChanges
        
        ''' <summary>
        ''' There is no Value here, so the lowercase identifiers are themselves the wire names.
        ''' Recasing a member, for example to ObjectIdsOnly, would change what is sent and break
        ''' reading of the existing form. An unset field defaults to none.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        none = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        objectidsonly = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        properties = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        all = 3
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CapabilityQuery", [Namespace]:="http://docs.oasis-open.org/ns/cmis/core/200908/")>  _
    Public Enum CapabilityQuery
        
        ''' <summary>
        ''' The same casing rule applies as for CapabilityChanges: "metadataonly", "bothcombined"
        ''' and the others are sent exactly as spelled. Because none is 0, an unassigned field
        ''' reports no query capability.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        none = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        metadataonly = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        fulltextonly = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        bothseparate = 3
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        bothcombined = 4
    End Enum
    
End Namespace
