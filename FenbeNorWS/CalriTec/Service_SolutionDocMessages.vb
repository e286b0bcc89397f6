' Defines the SOAP message contracts through which WCF hands this service's replies to the client,
' plus one request contract and five enums. Every class is a wrapped contract. WCF expects the
' message body to be a single element named by WrapperName in the namespace given by
' WrapperNamespace, then fills each public field from the child element with the same name and
' namespace, in the position its Order sets. The classes hold no logic and share no state: an
' instance is just the decoded body of one reply. Results arrive as strings, Object arrays,
' DataSets, DataTables, byte arrays or a few richer types, and each is Nothing when the reply
' leaves its element out. Option Strict Off lets callers convert Object items without casts, so
' type errors show up at run time instead of compile time.
Option Strict Off
Option Explicit On


Namespace CalriTec
    
    ''' <summary>
    ''' Wrapped response for CreateSharedLink. WCF reads a body element named
    ''' CreateSharedLinkResponse and maps its one child onto the field below. For example, a body
    ''' holding a single CreateSharedLinkResult child with the text abc yields an instance whose
    ''' field is abc.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CreateSharedLinkResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CreateSharedLinkResponse
        
        ''' <summary>
        ''' WCF finds the child element by this field's exact name plus the member namespace.
        ''' Renaming the field or changing the namespace therefore stops the value from being read
        ''' from the reply. An absent element leaves Nothing, and an empty element gives an empty
        ''' string.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public CreateSharedLinkResult As String
    End Class
    
    ''' <summary>
    ''' Same wrapped shape as CreateSharedLinkResponse, except that the payload is a list of loosely
    ''' typed items instead of one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CreateSharedLinkInfoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CreateSharedLinkInfoResponse
        
        ''' <summary>
        ''' Each item of this Object array takes the runtime type that its xsi:type attribute names,
        ''' so one array can hold items of different types. Callers must test an item's type before
        ''' converting it, because under Option Strict Off a wrong guess only fails at run time.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public CreateSharedLinkInfoResult() As Object
    End Class
    
    ''' <summary>
    ''' The class name ends in 1, while WrapperName keeps the CreateSharedLinkInfoInvioMailResponse
    ''' name. WCF matches the reply by WrapperName alone, so the class can be renamed without
    ''' changing the wire format, but the WrapperName string cannot.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CreateSharedLinkInfoInvioMailResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CreateSharedLinkInfoInvioMail1
        
        ''' <summary>
        ''' Read this like CreateSharedLinkInfoResult. It is Nothing when the element is missing and
        ''' a zero-length array when the element is present but empty, so check both cases before
        ''' indexing item 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public CreateSharedLinkInfoInvioMailResult() As Object
    End Class
    
    ''' <summary>
    ''' Wrapped response for hc44 carrying a single string. The name hc44 appears as it stands in
    ''' the class, the wrapper and the member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="hc44Response", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class hc44Response
        
        ''' <summary>
        ''' This field stores only the element's text. Any structure inside hc44Result is
        ''' interpreted by the caller, not here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public hc44Result As String
    End Class
    
    ''' <summary>
    ''' Contracts in this file define no constructor, so a new instance has every field Nothing
    ''' until WCF deserializes a reply into it. DistribuisciWebPartResponse follows that pattern
    ''' with one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DistribuisciWebPartResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DistribuisciWebPartResponse
        
        ''' <summary>
        ''' WCF raises a SOAP fault as an exception before any response object is produced. Nothing
        ''' here therefore means the reply omitted the element, not that the call failed.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public DistribuisciWebPartResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response whose payload is a whole DataSet rather than scalar text.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLogResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetLogResponse
        
        ''' <summary>
        ''' The DataSet travels with its inline schema, so tables, columns and column types are
        ''' rebuilt on arrival. Tables(name) returns Nothing for a table the reply lacks, while a
        ''' row indexer given an unknown column name throws.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetLogResult As System.Data.DataSet
    End Class
    
    ''' <summary>
    ''' First of four wrapped responses for the PermessoCartellina operations. All four share one
    ''' shape: a single string result in the namespace given by WrapperNamespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddPermessoCartellinaResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddPermessoCartellinaResponse
        
        ''' <summary>
        ''' These are public fields, not properties, so data binding that looks for properties
        ''' cannot bind to AddPermessoCartellinaResult directly.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public AddPermessoCartellinaResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for SostPermessiRicorsivoCartellina. The DebuggerStepThrough attribute
    ''' makes the debugger pass over these types when stepping through the code.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SostPermessiRicorsivoCartellinaResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SostPermessiRicorsivoCartellinaResponse
        
        ''' <summary>
        ''' Holds the text of the SostPermessiRicorsivoCartellinaResult child, or Nothing if the
        ''' reply leaves that child out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SostPermessiRicorsivoCartellinaResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for ExistsPermessoCartellina. Its result is declared as String, not
    ''' Boolean, so any yes/no meaning arrives as text.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ExistsPermessoCartellinaResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ExistsPermessoCartellinaResponse
        
        ''' <summary>
        ''' The caller must turn this text into a decision. Boolean.TryParse accepts True or False
        ''' in any letter case but rejects 1 and 0, and it returns False for Nothing or an empty
        ''' string. CBool, which Option Strict Off allows implicitly, also accepts numeric text such
        ''' as 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public ExistsPermessoCartellinaResult As String
    End Class
    
    ''' <summary>
    ''' Last of the four PermessoCartellina responses, read the same way as the other three.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RemovePermessoCartellinaResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RemovePermessoCartellinaResponse
        
        ''' <summary>
        ''' Order 0 places this member first inside the wrapper, which here is also its only
        ''' position.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public RemovePermessoCartellinaResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionDOC_EliminaFileFisicoSeConservato. XML element names are
    ''' case-sensitive, so the underscores and casing in WrapperName must match the reply exactly.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDOC_EliminaFileFisicoSeConservatoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDOC_EliminaFileFisicoSeConservatoResponse
        
        ''' <summary>
        ''' An empty element yields an empty string rather than Nothing, so String.IsNullOrEmpty
        ''' covers both the no-text and the no-element cases.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionDOC_EliminaFileFisicoSeConservatoResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionDOC_EliminaDocumento with one string result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDOC_EliminaDocumentoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDOC_EliminaDocumentoResponse
        
        ''' <summary>
        ''' The result is the element's text as sent; nothing here trims it or parses it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionDOC_EliminaDocumentoResult As String
    End Class
    
    ''' <summary>
    ''' Another class with a trailing 1. WCF matches its WrapperName,
    ''' SolutionDOC_EliminaDocumentoControllaPermessiResponse, so the class name and the wire
    ''' element are two different names for one message.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDOC_EliminaDocumentoControllaPermessiResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDOC_EliminaDocumentoControllaPermessi1
        
        ''' <summary>
        ''' The member keeps the form without the 1, so the expected child element is
        ''' SolutionDOC_EliminaDocumentoControllaPermessiResult whatever the class is called.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionDOC_EliminaDocumentoControllaPermessiResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionDOC_SostituisciFileDocumento. EditorBrowsable Advanced can hide
    ''' these classes from IntelliSense when advanced members are filtered, but code can still name
    ''' them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDOC_SostituisciFileDocumentoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDOC_SostituisciFileDocumentoResponse
        
        ''' <summary>
        ''' A single string result, Nothing when absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionDOC_SostituisciFileDocumentoResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionDOC_SostituisciDocumento. Its wrapper name differs from the one
    ''' above only by the missing File, so the two replies cannot be swapped.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDOC_SostituisciDocumentoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDOC_SostituisciDocumentoResponse
        
        ''' <summary>
        ''' String result taken from the SolutionDOC_SostituisciDocumentoResult child.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionDOC_SostituisciDocumentoResult As String
    End Class
    
    ''' <summary>
    ''' First of twelve wrapped responses for Allegato operations. All of them return one string
    ''' except SolutionDOC_GetAllegatiResponse, which returns a DataTable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDOC_AggiungiAllegatoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDOC_AggiungiAllegatoResponse
        
        ''' <summary>
        ''' String result of SolutionDOC_AggiungiAllegato. This class has no Equals override, so two
        ''' instances with equal text still compare as different objects.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionDOC_AggiungiAllegatoResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionDOC_RimuoviAllegati with one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDOC_RimuoviAllegatiResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDOC_RimuoviAllegatiResponse
        
        ''' <summary>
        ''' Nothing means the element was omitted; an empty string means it was present with no
        ''' text.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionDOC_RimuoviAllegatiResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionDOC_RimuoviTuttiAllegati. Its WrapperName is distinct from
    ''' RimuoviAllegati's, so each reply fills only its own class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDOC_RimuoviTuttiAllegatiResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDOC_RimuoviTuttiAllegatiResponse
        
        ''' <summary>
        ''' Single string result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionDOC_RimuoviTuttiAllegatiResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionDOC_ModificaTitoloAllegato, one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDOC_ModificaTitoloAllegatoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDOC_ModificaTitoloAllegatoResponse
        
        ''' <summary>
        ''' The instance is a mutable reference type, so a caller that shares it shares changes made
        ''' to this field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionDOC_ModificaTitoloAllegatoResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionDOC_ModificaNoteAllegato, one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDOC_ModificaNoteAllegatoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDOC_ModificaNoteAllegatoResponse
        
        ''' <summary>
        ''' Calling ToString on the instance returns the type name, not this text, so read this
        ''' field directly when logging.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionDOC_ModificaNoteAllegatoResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionDOC_ModificaAllegato, one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDOC_ModificaAllegatoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDOC_ModificaAllegatoResponse
        
        ''' <summary>
        ''' String result from the SolutionDOC_ModificaAllegatoResult child.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionDOC_ModificaAllegatoResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionDOC_AggiornaPercorsoAllegati, one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDOC_AggiornaPercorsoAllegatiResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDOC_AggiornaPercorsoAllegatiResponse
        
        ''' <summary>
        ''' Any path or status carried in this text is parsed by the caller; this field holds it
        ''' unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionDOC_AggiornaPercorsoAllegatiResult As String
    End Class
    
    ''' <summary>
    ''' The only Allegato response that returns structured data, as a single DataTable instead of
    ''' text.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDOC_GetAllegatiResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDOC_GetAllegatiResponse
        
        ''' <summary>
        ''' A standalone DataTable carries its own schema, so it arrives with its name, columns and
        ''' rows. Its DataSet property stays Nothing until the caller adds the table to a DataSet,
        ''' and adding it to a second DataSet throws.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionDOC_GetAllegatiResult As System.Data.DataTable
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionDOC_CopiaAllegati, one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDOC_CopiaAllegatiResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDOC_CopiaAllegatiResponse
        
        ''' <summary>
        ''' Single string result, Nothing when absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionDOC_CopiaAllegatiResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionDOC_CopiaTuttiAllegati. Its WrapperName differs from
    ''' CopiaAllegati's by Tutti.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDOC_CopiaTuttiAllegatiResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDOC_CopiaTuttiAllegatiResponse
        
        ''' <summary>
        ''' String result of SolutionDOC_CopiaTuttiAllegati.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionDOC_CopiaTuttiAllegatiResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionDOC_SpostaAllegati, one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDOC_SpostaAllegatiResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDOC_SpostaAllegatiResponse
        
        ''' <summary>
        ''' Single string result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionDOC_SpostaAllegatiResult As String
    End Class
    
    ''' <summary>
    ''' Last of the twelve Allegato responses, with one string result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDOC_SpostaTuttiAllegatiResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDOC_SpostaTuttiAllegatiResponse
        
        ''' <summary>
        ''' String result of SolutionDOC_SpostaTuttiAllegati.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionDOC_SpostaTuttiAllegatiResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionDOC_GetVersioniDocumento, returned as a DataTable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDOC_GetVersioniDocumentoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDOC_GetVersioniDocumentoResponse
        
        ''' <summary>
        ''' Read like SolutionDOC_GetAllegatiResult. Rows and columns come from the table's inline
        ''' schema, and an absent element leaves Nothing rather than an empty table.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionDOC_GetVersioniDocumentoResult As System.Data.DataTable
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionDoc_DownloadVersioneDocumento. Its prefix is spelled
    ''' SolutionDoc_, unlike the SolutionDOC_ names around it, and WrapperName must keep that casing
    ''' to match the reply.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDoc_DownloadVersioneDocumentoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDoc_DownloadVersioneDocumentoResponse
        
        ''' <summary>
        ''' base64Binary makes the bytes travel as base64 text, four characters for every three
        ''' bytes. A 3 MB file therefore becomes about 4 MB of XML, which counts against the
        ''' binding's maximum received message size. The whole content is held in memory in this
        ''' array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SolutionDoc_DownloadVersioneDocumentoResult() As Byte
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionDOC_DatiInstallazione, carrying an Object array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDOC_DatiInstallazioneResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDOC_DatiInstallazioneResponse
        
        ''' <summary>
        ''' Each item of this Object array keeps the runtime type the reply declares for it. Read
        ''' items by position only if the caller knows the order the service uses.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionDOC_DatiInstallazioneResult() As Object
    End Class
    
    ''' <summary>
    ''' First of five wrapped responses whose names begin with Queue_, each returning one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Queue_InitializingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Queue_InitializingResponse
        
        ''' <summary>
        ''' String result of Queue_Initializing, Nothing when absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Queue_InitializingResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for Queue_Transferring, one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Queue_TransferringResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Queue_TransferringResponse
        
        ''' <summary>
        ''' Single string result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Queue_TransferringResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for Queue_Archiving, one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Queue_ArchivingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Queue_ArchivingResponse
        
        ''' <summary>
        ''' Single string result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Queue_ArchivingResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for Queue_TransferringLocale. Its WrapperName is distinct from
    ''' Queue_Transferring's, so the two are not interchangeable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Queue_TransferringLocaleResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Queue_TransferringLocaleResponse
        
        ''' <summary>
        ''' String result of Queue_TransferringLocale.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Queue_TransferringLocaleResult As String
    End Class
    
    ''' <summary>
    ''' Last of the Queue_ responses, for Queue_DeleteProcess, with one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Queue_DeleteProcessResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Queue_DeleteProcessResponse
        
        ''' <summary>
        ''' Single string result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Queue_DeleteProcessResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for GetGruppiUtente, carrying an Object array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetGruppiUtenteResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetGruppiUtenteResponse
        
        ''' <summary>
        ''' An absent element leaves Nothing, so iterate only after checking for it. A For Each loop
        ''' over Nothing throws NullReferenceException.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetGruppiUtenteResult() As Object
    End Class
    
    ''' <summary>
    ''' Wrapped response for GetCurrentUserProfile, whose result is a UserProfileResponse object
    ''' instead of text or an array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCurrentUserProfileResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCurrentUserProfileResponse
        
        ''' <summary>
        ''' The UserProfileResponse instance is built from this child element, and it is Nothing
        ''' when the reply omits the element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetCurrentUserProfileResult As UserProfileResponse
    End Class
    
    ''' <summary>
    ''' First of the Pdfcreator_ responses. Up to Pdfcreator_GetCodiceCartellinaResponse the prefix
    ''' is written Pdfcreator_, and after it PdfCreator_, so each WrapperName must keep its own
    ''' casing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Pdfcreator_CheckUtenteResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Pdfcreator_CheckUtenteResponse
        
        ''' <summary>
        ''' String result of Pdfcreator_CheckUtente. Any pass/fail meaning is carried as text for
        ''' the caller to interpret.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Pdfcreator_CheckUtenteResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for Pdfcreator_GetAziendeUtente, carrying an Object array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Pdfcreator_GetAziendeUtenteResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Pdfcreator_GetAziendeUtenteResponse
        
        ''' <summary>
        ''' Item types depend on what the reply declares for each element, so convert every item
        ''' explicitly.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Pdfcreator_GetAziendeUtenteResult() As Object
    End Class
    
    ''' <summary>
    ''' Wrapped response for Pdfcreator_GetTipologie, carrying an Object array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Pdfcreator_GetTipologieResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Pdfcreator_GetTipologieResponse
        
        ''' <summary>
        ''' Nothing and a zero-length array are distinct outcomes for this field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Pdfcreator_GetTipologieResult() As Object
    End Class
    
    ''' <summary>
    ''' Wrapped response for Pdfcreator_GetNumeroTipologie. Its result is a String, not a number.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Pdfcreator_GetNumeroTipologieResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Pdfcreator_GetNumeroTipologieResponse
        
        ''' <summary>
        ''' Even numeric content arrives as text. Integer.TryParse on the text 12 yields 12, and it
        ''' returns False for Nothing, an empty string or non-digits, leaving the target at 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Pdfcreator_GetNumeroTipologieResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for Pdfcreator_GetIndiciTipologia, carrying an Object array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Pdfcreator_GetIndiciTipologiaResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Pdfcreator_GetIndiciTipologiaResponse
        
        ''' <summary>
        ''' Object array of loosely typed items, read as for the other Pdfcreator_ list results.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Pdfcreator_GetIndiciTipologiaResult() As Object
    End Class
    
    ''' <summary>
    ''' Wrapped response for Pdfcreator_GetCartellineRoot, carrying an Object array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Pdfcreator_GetCartellineRootResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Pdfcreator_GetCartellineRootResponse
        
        ''' <summary>
        ''' Object array result, Nothing when the element is absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Pdfcreator_GetCartellineRootResult() As Object
    End Class
    
    ''' <summary>
    ''' Wrapped response for Pdfcreator_GetCartellineRootImpaginate. It has the same result shape as
    ''' GetCartellineRoot but a separate wrapper name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Pdfcreator_GetCartellineRootImpaginateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Pdfcreator_GetCartellineRootImpaginateResponse
        
        ''' <summary>
        ''' Object array result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Pdfcreator_GetCartellineRootImpaginateResult() As Object
    End Class
    
    ''' <summary>
    ''' Wrapped response for Pdfcreator_GetCartellineFiglie, carrying an Object array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Pdfcreator_GetCartellineFiglieResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Pdfcreator_GetCartellineFiglieResponse
        
        ''' <summary>
        ''' Object array result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Pdfcreator_GetCartellineFiglieResult() As Object
    End Class
    
    ''' <summary>
    ''' Wrapped response for Pdfcreator_GetCartellineFiglieImpaginate, carrying an Object array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Pdfcreator_GetCartellineFiglieImpaginateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Pdfcreator_GetCartellineFiglieImpaginateResponse
        
        ''' <summary>
        ''' Object array result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Pdfcreator_GetCartellineFiglieImpaginateResult() As Object
    End Class
    
    ''' <summary>
    ''' Wrapped response for Pdfcreator_SearchCartelline, carrying an Object array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Pdfcreator_SearchCartellineResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Pdfcreator_SearchCartellineResponse
        
        ''' <summary>
        ''' An empty search outcome may arrive either as Nothing or as a zero-length array,
        ''' depending on whether the element is present.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Pdfcreator_SearchCartellineResult() As Object
    End Class
    
    ''' <summary>
    ''' Wrapped response for Pdfcreator_SearchCartellineImpaginate, carrying an Object array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Pdfcreator_SearchCartellineImpaginateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Pdfcreator_SearchCartellineImpaginateResponse
        
        ''' <summary>
        ''' Object array result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Pdfcreator_SearchCartellineImpaginateResult() As Object
    End Class
    
    ''' <summary>
    ''' Last response written with the Pdfcreator_ casing; it returns one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Pdfcreator_GetCodiceCartellinaResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Pdfcreator_GetCodiceCartellinaResponse
        
        ''' <summary>
        ''' String result of Pdfcreator_GetCodiceCartellina.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Pdfcreator_GetCodiceCartellinaResult As String
    End Class
    
    ''' <summary>
    ''' From here the prefix is written PdfCreator_ with a capital C, in both WrapperName and member
    ''' names.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PdfCreator_GetListDocLockResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class PdfCreator_GetListDocLockResponse
        
        ''' <summary>
        ''' Object array result of PdfCreator_GetListDocLock.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public PdfCreator_GetListDocLockResult() As Object
    End Class
    
    ''' <summary>
    ''' Wrapped response for PdfCreator_GetInfoDocument, carrying an Object array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PdfCreator_GetInfoDocumentResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class PdfCreator_GetInfoDocumentResponse
        
        ''' <summary>
        ''' Object array result. Option Strict Off lets an item be assigned to a typed variable with
        ''' no cast, which throws InvalidCastException at run time if the types differ.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public PdfCreator_GetInfoDocumentResult() As Object
    End Class
    
    ''' <summary>
    ''' Wrapped response for PdfCreator_GetCampiIndiceDoc, carrying an Object array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PdfCreator_GetCampiIndiceDocResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class PdfCreator_GetCampiIndiceDocResponse
        
        ''' <summary>
        ''' Object array result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public PdfCreator_GetCampiIndiceDocResult() As Object
    End Class
    
    ''' <summary>
    ''' Wrapped response for PdfCreator_AddCartella's sibling PdfCreator_AddCartellina, returning
    ''' one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PdfCreator_AddCartellinaResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class PdfCreator_AddCartellinaResponse
        
        ''' <summary>
        ''' String result of PdfCreator_AddCartellina, Nothing when absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public PdfCreator_AddCartellinaResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for PdfCreator_GetStatoDocumento, one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PdfCreator_GetStatoDocumentoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class PdfCreator_GetStatoDocumentoResponse
        
        ''' <summary>
        ''' String result; any state code inside it is compared by the caller as text.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public PdfCreator_GetStatoDocumentoResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for PdfCreator_GetIdDocumento, one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PdfCreator_GetIdDocumentoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class PdfCreator_GetIdDocumentoResponse
        
        ''' <summary>
        ''' An identifier delivered as text. Converting it to a number is up to the caller, and the
        ''' conversion fails on Nothing or an empty value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public PdfCreator_GetIdDocumentoResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for PdfCreator_GetIdUtenteLock, one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PdfCreator_GetIdUtenteLockResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class PdfCreator_GetIdUtenteLockResponse
        
        ''' <summary>
        ''' Single string result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public PdfCreator_GetIdUtenteLockResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for PdfCreator_GetIndici, carrying an Object array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PdfCreator_GetIndiciResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class PdfCreator_GetIndiciResponse
        
        ''' <summary>
        ''' Object array result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public PdfCreator_GetIndiciResult() As Object
    End Class
    
    ''' <summary>
    ''' Wrapped response for PdfCreator_GetIndiciLocale. Its wrapper name is separate from
    ''' GetIndici's.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PdfCreator_GetIndiciLocaleResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class PdfCreator_GetIndiciLocaleResponse
        
        ''' <summary>
        ''' Object array result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public PdfCreator_GetIndiciLocaleResult() As Object
    End Class
    
    ''' <summary>
    ''' Wrapped response for PdfCreator_GetIndiciCampo, carrying an Object array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PdfCreator_GetIndiciCampoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class PdfCreator_GetIndiciCampoResponse
        
        ''' <summary>
        ''' Object array result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public PdfCreator_GetIndiciCampoResult() As Object
    End Class
    
    ''' <summary>
    ''' Wrapped response for PdfCreator_AddIndiceCampo, one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PdfCreator_AddIndiceCampoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class PdfCreator_AddIndiceCampoResponse
        
        ''' <summary>
        ''' Single string result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public PdfCreator_AddIndiceCampoResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for PdfCreator_GetIdDefinizioneCampo, one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PdfCreator_GetIdDefinizioneCampoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class PdfCreator_GetIdDefinizioneCampoResponse
        
        ''' <summary>
        ''' The result is text even when it holds a numeric identifier.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public PdfCreator_GetIdDefinizioneCampoResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for PdfCreator_GetInfoRinominaFile, carrying an Object array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PdfCreator_GetInfoRinominaFileResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class PdfCreator_GetInfoRinominaFileResponse
        
        ''' <summary>
        ''' Object array result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public PdfCreator_GetInfoRinominaFileResult() As Object
    End Class
    
    ''' <summary>
    ''' Last PdfCreator_ response, for PdfCreator_GetCompletamentoAutomaticoIndici, with one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PdfCreator_GetCompletamentoAutomaticoIndiciResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class PdfCreator_GetCompletamentoAutomaticoIndiciResponse
        
        ''' <summary>
        ''' Single string result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public PdfCreator_GetCompletamentoAutomaticoIndiciResult As String
    End Class
    
    ''' <summary>
    ''' First of the SolutionScan_ responses. Many of them repeat a Pdfcreator_ or PdfCreator_
    ''' operation name under this prefix, but the wrapper names differ, so a reply for one family
    ''' cannot be read into the other's class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetNomiCartellineResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetNomiCartellineResponse
        
        ''' <summary>
        ''' Object array result of SolutionScan_GetNomiCartelline.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionScan_GetNomiCartellineResult() As Object
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionScan_GetInfoRinominaFile, carrying an Object array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetInfoRinominaFileResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetInfoRinominaFileResponse
        
        ''' <summary>
        ''' Object array result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionScan_GetInfoRinominaFileResult() As Object
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionScan_GetInfoRinominaFile_Lookup. Its name extends the one above
    ''' with _Lookup, so the two are separate messages.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetInfoRinominaFile_LookupResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetInfoRinominaFile_LookupResponse
        
        ''' <summary>
        ''' Object array result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionScan_GetInfoRinominaFile_LookupResult() As Object
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionScan_GetInfoEspressioneCartellina, carrying an Object array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetInfoEspressioneCartellinaResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetInfoEspressioneCartellinaResponse
        
        ''' <summary>
        ''' Object array result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionScan_GetInfoEspressioneCartellinaResult() As Object
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionScan_GetIndici, carrying an Object array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetIndiciResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetIndiciResponse
        
        ''' <summary>
        ''' Object array result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionScan_GetIndiciResult() As Object
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionScan_GetIndiciLocale, carrying an Object array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetIndiciLocaleResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetIndiciLocaleResponse
        
        ''' <summary>
        ''' Object array result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionScan_GetIndiciLocaleResult() As Object
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionScan_GetIndiciCampo, carrying an Object array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetIndiciCampoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetIndiciCampoResponse
        
        ''' <summary>
        ''' Object array result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionScan_GetIndiciCampoResult() As Object
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionScan_AddIndiceCampo, one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_AddIndiceCampoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_AddIndiceCampoResponse
        
        ''' <summary>
        ''' Single string result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionScan_AddIndiceCampoResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionScan_GetIdDefinizioneCampo, one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetIdDefinizioneCampoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetIdDefinizioneCampoResponse
        
        ''' <summary>
        ''' Text result, to be parsed by the caller if it is needed as a number.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionScan_GetIdDefinizioneCampoResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionScan_CheckUtente, one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_CheckUtenteResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_CheckUtenteResponse
        
        ''' <summary>
        ''' Single string result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionScan_CheckUtenteResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionScan_GetAziendeUtente, carrying an Object array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetAziendeUtenteResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetAziendeUtenteResponse
        
        ''' <summary>
        ''' Object array result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionScan_GetAziendeUtenteResult() As Object
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionScan_GetTipologie, carrying an Object array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetTipologieResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetTipologieResponse
        
        ''' <summary>
        ''' Object array result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionScan_GetTipologieResult() As Object
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionScan_GetNumeroTipologie. As with the Pdfcreator_ form, the
    ''' result is a String.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetNumeroTipologieResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetNumeroTipologieResponse
        
        ''' <summary>
        ''' Text result. For example, Integer.TryParse on the text 3 yields 3.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionScan_GetNumeroTipologieResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionScan_GetIndiciTipologia, carrying an Object array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetIndiciTipologiaResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetIndiciTipologiaResponse
        
        ''' <summary>
        ''' Object array result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionScan_GetIndiciTipologiaResult() As Object
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionScan_GetCartellineRoot, carrying an Object array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetCartellineRootResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetCartellineRootResponse
        
        ''' <summary>
        ''' Object array result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionScan_GetCartellineRootResult() As Object
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionScan_GetCartellineRootImpaginate, carrying an Object array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetCartellineRootImpaginateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetCartellineRootImpaginateResponse
        
        ''' <summary>
        ''' Object array result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionScan_GetCartellineRootImpaginateResult() As Object
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionScan_GetCartellineFiglie, carrying an Object array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetCartellineFiglieResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetCartellineFiglieResponse
        
        ''' <summary>
        ''' Object array result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionScan_GetCartellineFiglieResult() As Object
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionScan_GetCartellineFiglieImpaginate, carrying an Object array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetCartellineFiglieImpaginateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetCartellineFiglieImpaginateResponse
        
        ''' <summary>
        ''' Object array result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionScan_GetCartellineFiglieImpaginateResult() As Object
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionScan_SearchCartelline, carrying an Object array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_SearchCartellineResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_SearchCartellineResponse
        
        ''' <summary>
        ''' Object array result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionScan_SearchCartellineResult() As Object
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionScan_SearchCartellineImpaginate, carrying an Object array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_SearchCartellineImpaginateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_SearchCartellineImpaginateResponse
        
        ''' <summary>
        ''' Object array result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionScan_SearchCartellineImpaginateResult() As Object
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionScan_GetElencoCartelline, carrying an Object array. It has no
    ''' Pdfcreator_ counterpart in this file.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetElencoCartellineResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetElencoCartellineResponse
        
        ''' <summary>
        ''' Object array result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionScan_GetElencoCartellineResult() As Object
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionScan_GetCodiceCartellina, one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetCodiceCartellinaResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetCodiceCartellinaResponse
        
        ''' <summary>
        ''' Single string result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionScan_GetCodiceCartellinaResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionScan_GetListDocLock, carrying an Object array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetListDocLockResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetListDocLockResponse
        
        ''' <summary>
        ''' Object array result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionScan_GetListDocLockResult() As Object
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionScan_GetInfoDocument, carrying an Object array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetInfoDocumentResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetInfoDocumentResponse
        
        ''' <summary>
        ''' Object array result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionScan_GetInfoDocumentResult() As Object
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionScan_GetCampiIndiceDoc, carrying an Object array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetCampiIndiceDocResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetCampiIndiceDocResponse
        
        ''' <summary>
        ''' Object array result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionScan_GetCampiIndiceDocResult() As Object
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionScan_AddCartellina, one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_AddCartellinaResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_AddCartellinaResponse
        
        ''' <summary>
        ''' Single string result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionScan_AddCartellinaResult As String
    End Class
    
    ''' <summary>
    ''' Another class with a trailing 1. WCF matches the reply by WrapperName
    ''' SolutionScan_AddCartellinaCodiceCartellaResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_AddCartellinaCodiceCartellaResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_AddCartellinaCodiceCartella1
        
        ''' <summary>
        ''' The member name carries no 1, so the child element read is
        ''' SolutionScan_AddCartellinaCodiceCartellaResult.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionScan_AddCartellinaCodiceCartellaResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionScan_GetStatoDocumento, one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetStatoDocumentoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetStatoDocumentoResponse
        
        ''' <summary>
        ''' Single string result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionScan_GetStatoDocumentoResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionScan_GetIdDocumento, one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetIdDocumentoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetIdDocumentoResponse
        
        ''' <summary>
        ''' Identifier delivered as text.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionScan_GetIdDocumentoResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionScan_GetIdUtenteLock, one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetIdUtenteLockResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetIdUtenteLockResponse
        
        ''' <summary>
        ''' Single string result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionScan_GetIdUtenteLockResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionScan_GetCompletamentoAutomaticoIndici, one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetCompletamentoAutomaticoIndiciResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetCompletamentoAutomaticoIndiciResponse
        
        ''' <summary>
        ''' Single string result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionScan_GetCompletamentoAutomaticoIndiciResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionScan_GetIdentificatoriEspessioniPathCartellina. The wrapper and
    ''' member names must stay spelled exactly as written here to match the reply.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetIdentificatoriEspessioniPathCartellinaResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetIdentificatoriEspessioniPathCartellinaResponse
        
        ''' <summary>
        ''' Object array result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionScan_GetIdentificatoriEspessioniPathCartellinaResult() As Object
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionScan_GetDTDArchiviazione, whose result is raw bytes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetDTDArchiviazioneResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetDTDArchiviazioneResponse
        
        ''' <summary>
        ''' The bytes arrive base64-encoded and are decoded into this array before the caller sees
        ''' them. Their content is not interpreted here, and Nothing means no element was sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SolutionScan_GetDTDArchiviazioneResult() As Byte
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionScan_GetInfoScriptCompletamento, one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetInfoScriptCompletamentoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetInfoScriptCompletamentoResponse
        
        ''' <summary>
        ''' Last SolutionScan_ result, a single string.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionScan_GetInfoScriptCompletamentoResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for AddCartellinaByPath, which has no family prefix; one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddCartellinaByPathResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddCartellinaByPathResponse
        
        ''' <summary>
        ''' Single string result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public AddCartellinaByPathResult As String
    End Class
    
    ''' <summary>
    ''' First of the SolutionDocRemoteClient_ responses, for GetConfigurazioni, with one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDocRemoteClient_GetConfigurazioniResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDocRemoteClient_GetConfigurazioniResponse
        
        ''' <summary>
        ''' Single string result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionDocRemoteClient_GetConfigurazioniResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionDocRemoteClient_GetConfigurazioniXML. Its result is also a
    ''' String, not an XML object.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDocRemoteClient_GetConfigurazioniXMLResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDocRemoteClient_GetConfigurazioniXMLResponse
        
        ''' <summary>
        ''' Any XML inside this text reaches the caller as an escaped string. Loading it with
        ''' XDocument.Parse or XmlDocument.LoadXml throws if the text is empty or not well-formed.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionDocRemoteClient_GetConfigurazioniXMLResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionDocRemoteClient_SetPathRemoteClient, one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDocRemoteClient_SetPathRemoteClientResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDocRemoteClient_SetPathRemoteClientResponse
        
        ''' <summary>
        ''' Single string result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionDocRemoteClient_SetPathRemoteClientResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionDocRemoteClient_GetPathRemoteClient, one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDocRemoteClient_GetPathRemoteClientResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDocRemoteClient_GetPathRemoteClientResponse
        
        ''' <summary>
        ''' Single string result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionDocRemoteClient_GetPathRemoteClientResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionDocRemoteClient_SetDataScadenzaSC, one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDocRemoteClient_SetDataScadenzaSCResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDocRemoteClient_SetDataScadenzaSCResponse
        
        ''' <summary>
        ''' A string result, so any date inside it is parsed by the caller, and the outcome of that
        ''' parse depends on the culture used.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionDocRemoteClient_SetDataScadenzaSCResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionDocRemoteClient_CheckOutDocumentiConservati, returning bytes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDocRemoteClient_CheckOutDocumentiConservatiResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDocRemoteClient_CheckOutDocumentiConservatiResponse
        
        ''' <summary>
        ''' Decoded from base64 into one in-memory array. Large payloads grow by about a third on
        ''' the wire and must fit the binding's received-size limit.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SolutionDocRemoteClient_CheckOutDocumentiConservatiResult() As Byte
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionDocRemoteClient_UnLockDocumentiCheckOut, one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDocRemoteClient_UnLockDocumentiCheckOutResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDocRemoteClient_UnLockDocumentiCheckOutResponse
        
        ''' <summary>
        ''' Single string result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionDocRemoteClient_UnLockDocumentiCheckOutResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionDocRemoteClient_CheckInDocumentiConservati, one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDocRemoteClient_CheckInDocumentiConservatiResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDocRemoteClient_CheckInDocumentiConservatiResponse
        
        ''' <summary>
        ''' Single string result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionDocRemoteClient_CheckInDocumentiConservatiResult As String
    End Class
    
    ''' <summary>
    ''' The only class in this file with two body members. The result comes first, followed by
    ''' elencoEsclusi, both read from one wrapper named
    ''' SolutionDocRemoteClient_CheckInDocumentiConservatiInfoEsclusiResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDocRemoteClient_CheckInDocumentiConservatiInfoEsclusiResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDocRemoteClient_CheckInDocumentiConservatiInfoEsclusi1
        
        ''' <summary>
        ''' Order 0 makes this result the first child inside the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionDocRemoteClient_CheckInDocumentiConservatiInfoEsclusiResult As String
        
        ''' <summary>
        ''' Order 1 places elencoEsclusi after the result. Its element name is the lower-case field
        ''' name, so that exact casing must be kept for the value to be read.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public elencoEsclusi As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionDocRemoteClient_GetElencoDocumentiRecupero, returning a
    ''' DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDocRemoteClient_GetElencoDocumentiRecuperoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDocRemoteClient_GetElencoDocumentiRecuperoResponse
        
        ''' <summary>
        ''' DataSet with inline schema. An absent element leaves Nothing, and a present one may
        ''' still hold zero tables or zero rows.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionDocRemoteClient_GetElencoDocumentiRecuperoResult As System.Data.DataSet
    End Class
    
    ''' <summary>
    ''' Trailing-1 class whose wire name is the WrapperName
    ''' SolutionDocRemoteClient_GetElencoDocumentiRecuperoNomeFileResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDocRemoteClient_GetElencoDocumentiRecuperoNomeFileResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDocRemoteClient_GetElencoDocumentiRecuperoNomeFile1
        
        ''' <summary>
        ''' DataSet result, read like the one above.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionDocRemoteClient_GetElencoDocumentiRecuperoNomeFileResult As System.Data.DataSet
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionDocRemoteClient_GetElencoDocumentiPaging, returning a DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDocRemoteClient_GetElencoDocumentiPagingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDocRemoteClient_GetElencoDocumentiPagingResponse
        
        ''' <summary>
        ''' Any paging shape is carried inside the DataSet's tables as the service builds them; this
        ''' field only receives the decoded DataSet.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionDocRemoteClient_GetElencoDocumentiPagingResult As System.Data.DataSet
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionDocRemoteClient_DownloadDocumentoRecuperato, returning bytes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDocRemoteClient_DownloadDocumentoRecuperatoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDocRemoteClient_DownloadDocumentoRecuperatoResponse
        
        ''' <summary>
        ''' The base64 text is decoded into this array. A 30 MB document is roughly 40 MB of message
        ''' text.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SolutionDocRemoteClient_DownloadDocumentoRecuperatoResult() As Byte
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionDocRemoteClient_GetElencoDocumentiCartellina, returning a
    ''' DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDocRemoteClient_GetElencoDocumentiCartellinaResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDocRemoteClient_GetElencoDocumentiCartellinaResponse
        
        ''' <summary>
        ''' DataSet result with inline schema.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionDocRemoteClient_GetElencoDocumentiCartellinaResult As System.Data.DataSet
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionDocRemoteClient_GetElencoDocumentiCartellinaTipologia,
    ''' returning a DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDocRemoteClient_GetElencoDocumentiCartellinaTipologiaResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDocRemoteClient_GetElencoDocumentiCartellinaTipologiaResponse
        
        ''' <summary>
        ''' DataSet result with inline schema.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionDocRemoteClient_GetElencoDocumentiCartellinaTipologiaResult As System.Data.DataSet
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionDocRemoteClient_GetElencoRevisioniDocumento. Unlike its
    ''' neighbours, its result is a String rather than a DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDocRemoteClient_GetElencoRevisioniDocumentoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDocRemoteClient_GetElencoRevisioniDocumentoResponse
        
        ''' <summary>
        ''' Single string result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionDocRemoteClient_GetElencoRevisioniDocumentoResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionDocRemoteClient_DownloadPDFEmbedded, returning bytes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDocRemoteClient_DownloadPDFEmbeddedResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDocRemoteClient_DownloadPDFEmbeddedResponse
        
        ''' <summary>
        ''' Decoded base64 bytes. The content is passed through unchanged, and Nothing means no
        ''' element was sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SolutionDocRemoteClient_DownloadPDFEmbeddedResult() As Byte
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionDocRemoteClient_UpLoadFilePDF, one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDocRemoteClient_UpLoadFilePDFResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDocRemoteClient_UpLoadFilePDFResponse
        
        ''' <summary>
        ''' Single string result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionDocRemoteClient_UpLoadFilePDFResult As String
    End Class
    
    ''' <summary>
    ''' The only request contract in this file. Its WrapperName is the bare operation name without
    ''' Response, and the caller fills FileZip before sending.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDOC_Archiviazione_Internet", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDOC_Archiviazione_InternetRequest
        
        ''' <summary>
        ''' The whole archive is held in this array and written as one base64 element. Encoding
        ''' enlarges it by about a third, so the size must fit both the client's send limits and the
        ''' service's receive limits.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public FileZip() As Byte
    End Class
    
    ''' <summary>
    ''' The matching wrapped response for SolutionDOC_Archiviazione_Internet, with one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDOC_Archiviazione_InternetResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDOC_Archiviazione_InternetResponse
        
        ''' <summary>
        ''' Single string result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionDOC_Archiviazione_InternetResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for AppendChunk, one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AppendChunkResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AppendChunkResponse
        
        ''' <summary>
        ''' Single string result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public AppendChunkResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for GetProtocollo, one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetProtocolloResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetProtocolloResponse
        
        ''' <summary>
        ''' Single string result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetProtocolloResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for GetElencoProtocolli, carrying an Object array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetElencoProtocolliResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetElencoProtocolliResponse
        
        ''' <summary>
        ''' Object array result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetElencoProtocolliResult() As Object
    End Class
    
    ''' <summary>
    ''' Wrapped response for GetListaRubriche, carrying an Object array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetListaRubricheResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetListaRubricheResponse
        
        ''' <summary>
        ''' Object array result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetListaRubricheResult() As Object
    End Class
    
    ''' <summary>
    ''' Wrapped response for SearchAccounts, returning a DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SearchAccountsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SearchAccountsResponse
        
        ''' <summary>
        ''' DataSet result with inline schema.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SearchAccountsResult As System.Data.DataSet
    End Class
    
    ''' <summary>
    ''' Wrapped response for SearchContatcs. The name must be kept exactly as spelled to match the
    ''' reply.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SearchContatcsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SearchContatcsResponse
        
        ''' <summary>
        ''' DataSet result with inline schema.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SearchContatcsResult As System.Data.DataSet
    End Class
    
    ''' <summary>
    ''' Wrapped response for SolutionDOC_FullTextSearch, whose result is a FullTextSearchResponse
    ''' object.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDOC_FullTextSearchResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDOC_FullTextSearchResponse
        
        ''' <summary>
        ''' The FullTextSearchResponse instance is built from this child element, and it is Nothing
        ''' when the element is absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SolutionDOC_FullTextSearchResult As FullTextSearchResponse
    End Class
    
    ''' <summary>
    ''' Wrapped response for AggiungiNuovaNotaDocumento. It returns an Object array rather than a
    ''' status string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AggiungiNuovaNotaDocumentoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AggiungiNuovaNotaDocumentoResponse
        
        ''' <summary>
        ''' Object array result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public AggiungiNuovaNotaDocumentoResult() As Object
    End Class
    
    ''' <summary>
    ''' Wrapped response for InviaMail, one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InviaMailResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class InviaMailResponse
        
        ''' <summary>
        ''' Single string result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public InviaMailResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for InviaMailById, a separate message from InviaMail.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InviaMailByIdResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class InviaMailByIdResponse
        
        ''' <summary>
        ''' Single string result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public InviaMailByIdResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for CreatePathFileZipMail, one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CreatePathFileZipMailResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CreatePathFileZipMailResponse
        
        ''' <summary>
        ''' Single string result, Nothing when absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public CreatePathFileZipMailResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for CreatePathFileZipMailDocumento, one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CreatePathFileZipMailDocumentoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CreatePathFileZipMailDocumentoResponse
        
        ''' <summary>
        ''' Single string result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public CreatePathFileZipMailDocumentoResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for ConvertDocumentXML. Its result is bytes, not a string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ConvertDocumentXMLResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConvertDocumentXMLResponse
        
        ''' <summary>
        ''' Decoded from base64 into one array. The caller decides how to read these bytes.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public ConvertDocumentXMLResult() As Byte
    End Class
    
    ''' <summary>
    ''' Wrapped response for CreatePathFileZipConvertDocumentXML, one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CreatePathFileZipConvertDocumentXMLResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CreatePathFileZipConvertDocumentXMLResponse
        
        ''' <summary>
        ''' Single string result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public CreatePathFileZipConvertDocumentXMLResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for CompilaScript, one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CompilaScriptResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CompilaScriptResponse
        
        ''' <summary>
        ''' Single string result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public CompilaScriptResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for EseguiScriptCompletamentoAutomaticoIndici, returning a DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EseguiScriptCompletamentoAutomaticoIndiciResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EseguiScriptCompletamentoAutomaticoIndiciResponse
        
        ''' <summary>
        ''' DataSet result with inline schema.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public EseguiScriptCompletamentoAutomaticoIndiciResult As System.Data.DataSet
    End Class
    
    ''' <summary>
    ''' Wrapped response for EseguiScriptControlloConservazione, one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EseguiScriptControlloConservazioneResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EseguiScriptControlloConservazioneResponse
        
        ''' <summary>
        ''' Single string result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public EseguiScriptControlloConservazioneResult As String
    End Class
    
    ''' <summary>
    ''' Wrapped response for EseguiControlloPreVersamento, whose result is a
    ''' WSResponseControlloPreVersamento object.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EseguiControlloPreVersamentoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EseguiControlloPreVersamentoResponse
        
        ''' <summary>
        ''' The WSResponseControlloPreVersamento instance is built from this child element, and it
        ''' is Nothing when the element is absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public EseguiControlloPreVersamentoResult As WSResponseControlloPreVersamento
    End Class
    
    ''' <summary>
    ''' Last contract in this file, a trailing-1 class whose wire name is
    ''' GetStatoDocumentiArchiviati_DataSetResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStatoDocumentiArchiviati_DataSetResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetStatoDocumentiArchiviati_DataSet1
        
        ''' <summary>
        ''' DataSet result. Its member name keeps the _DataSet part, so the child element read is
        ''' GetStatoDocumentiArchiviati_DataSetResult.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetStatoDocumentiArchiviati_DataSetResult As System.Data.DataSet
    End Class
    
    ''' <summary>
    ''' No member of this enum or of the four below is read or set by this program: each lists only
    ''' a few members, not the service's whole list, so a value the service sends beyond them
    ''' fails to deserialize.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum SearchOn
        '''<remarks/>
        Content
        
        '''<remarks/>
        Indexes
        
        '''<remarks/>
        All
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum BooleanOperator
        '''<remarks/>
        [And]
        
        '''<remarks/>
        [Or]
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum TipoFirmaFile
        '''<remarks/>
        CAdES
        
        '''<remarks/>
        PAdES
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum ResultCode
        '''<remarks/>
        Success
        
        '''<remarks/>
        Warning
        
        '''<remarks/>
        [Error]
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum ResultItemType
        '''<remarks/>
        Info
        
        '''<remarks/>
        Warning
        
        '''<remarks/>
        [Error]
    End Enum
End Namespace
