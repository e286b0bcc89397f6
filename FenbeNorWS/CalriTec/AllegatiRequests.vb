' Defines the wrapped SOAP message shapes for a document and attachment service: request classes
' for replacing a document's file, and for adding, removing, editing, listing, downloading,
' copying and re-pathing attachments, plus the reply for an attachment download. Each request puts
' a user name and a byte-array password first, at orders 0 and 1, followed by the ids and payload
' of that operation. The WrapperName on each class, the member names and the Order values together
' fix the XML that goes on the wire. Nothing here talks to the service. Callers fill one of these
' objects, and the message layer turns it into and out of XML.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace CalriTec
    
    ''' <summary>
    ''' The wrapper element is named after the operation, so WrapperName is what ties this object to
    ''' one operation on the service; renaming it, or the tempuri.org wrapper namespace, yields a
    ''' message the service no longer recognises. DebuggerStepThrough makes the debugger step over
    ''' these constructors, and EditorBrowsable Advanced can hide the type from IntelliSense lists.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDOC_SostituisciFileDocumento", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDOC_SostituisciFileDocumentoRequest
        
        ''' <summary>
        ''' With no Name given in MessageBodyMember, the field name itself becomes the XML element
        ''' name, so renaming aliasUtente changes the wire contract. Order 0 makes it the first
        ''' child of the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public aliasUtente As String
        
        ''' <summary>
        ''' The base64Binary data type makes the XmlSerializer write these bytes as base64 text. The
        ''' password travels as bytes rather than a string, so any text encoding is up to the
        ''' caller.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public password As Byte()
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public idDoc As Long
        
        ''' <summary>
        ''' This request sends a string in percorso at order 3, where
        ''' SolutionDOC_SostituisciDocumentoRequest sends the file bytes themselves. The two
        ''' operations differ by that payload and by their wrapper names.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public percorso As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public nomeFile As String
        
        ''' <summary>
        ''' The parameterless constructor leaves this at False, so compression has to be set
        ''' explicitly when the content is compressed.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public isCompressed As Boolean
        
        ''' <summary>
        ''' Leaves every field at its language default: Nothing for the strings and arrays, 0 for
        ''' idDoc and False for isCompressed. The fields are public, so they can be set one by one
        ''' afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the arguments in the same sequence as their Order values. The byte array is
        ''' stored by reference, not copied, so changing the caller's array before the message is
        ''' sent also changes what gets sent.
        ''' </summary>
        Public Sub New(ByVal aliasUtente As String, ByVal password() As Byte, ByVal idDoc As Long, ByVal percorso As String, ByVal nomeFile As String, ByVal isCompressed As Boolean)
            MyBase.New
            Me.aliasUtente = aliasUtente
            Me.password = password
            Me.idDoc = idDoc
            Me.percorso = percorso
            Me.nomeFile = nomeFile
            Me.isCompressed = isCompressed
        End Sub
    End Class
    
    ''' <summary>
    ''' Same credential fields and order as the path-based replacement above, but the new content
    ''' travels inline in the file member, so the message grows with the file. About 4/3 of the raw
    ''' size goes on the wire once the bytes are base64 encoded.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDOC_SostituisciDocumento", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDOC_SostituisciDocumentoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public aliasUtente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public password As Byte()
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public idDoc As Long
        
        ''' <summary>
        ''' The whole file is carried as base64 text inside the SOAP body. For example, a 3,000-byte
        ''' file becomes 4,000 characters of element content.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public file As Byte()
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public nomeFile As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public isCompressed As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores both arrays, password and file, by reference; the caller should not reuse or
        ''' clear them until the call has been made.
        ''' </summary>
        Public Sub New(ByVal aliasUtente As String, ByVal password() As Byte, ByVal idDoc As Long, ByVal file() As Byte, ByVal nomeFile As String, ByVal isCompressed As Boolean)
            MyBase.New
            Me.aliasUtente = aliasUtente
            Me.password = password
            Me.idDoc = idDoc
            Me.file = file
            Me.nomeFile = nomeFile
            Me.isCompressed = isCompressed
        End Sub
    End Class
    
    ''' <summary>
    ''' Adds one attachment to a stored document named by idDocumentoConservato. From here on the
    ''' credentials are called username and pwd rather than aliasUtente and password, and since
    ''' element names come from field names, the two groups send differently named XML elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDOC_AggiungiAllegato", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDOC_AggiungiAllegatoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public pwd As Byte()
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public idDocumentoConservato As Long
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public nomeFile As String
        
        ''' <summary>
        ''' The file bytes come after nomeFile (order 4 after order 3), unlike
        ''' SolutionDOC_SostituisciDocumentoRequest, where the bytes precede the name. Each class
        ''' keeps its own order, so fields should not be rearranged to match across classes.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public file As Byte()
        
        ''' <summary>
        ''' titolo and note are plain strings with no length or emptiness check here. Whatever the
        ''' caller passes, Nothing included, is what the serializer receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public titolo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public note As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The constructor's parameter order follows the Order attributes, so positional calls line
        ''' up with the XML sequence. idDocumentoConservato is a 64-bit Long that is passed through
        ''' unchanged.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal pwd() As Byte, ByVal idDocumentoConservato As Long, ByVal nomeFile As String, ByVal file() As Byte, ByVal titolo As String, ByVal note As String)
            MyBase.New
            Me.username = username
            Me.pwd = pwd
            Me.idDocumentoConservato = idDocumentoConservato
            Me.nomeFile = nomeFile
            Me.file = file
            Me.titolo = titolo
            Me.note = note
        End Sub
    End Class
    
    ''' <summary>
    ''' Removes the chosen attachments from one stored document: the document id is a single Long
    ''' and the attachments to drop are listed in idAllegati.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDOC_RimuoviAllegati", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDOC_RimuoviAllegatiRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public pwd As Byte()
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public idDocumentoConservato As Long
        
        ''' <summary>
        ''' An array of Long attachment ids with no base64 data type, so each id is written as a
        ''' number. The constructor keeps the caller's array reference, so edits to that array after
        ''' construction still reach the message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public idAllegati() As Long
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal username As String, ByVal pwd() As Byte, ByVal idDocumentoConservato As Long, ByVal idAllegati() As Long)
            MyBase.New
            Me.username = username
            Me.pwd = pwd
            Me.idDocumentoConservato = idDocumentoConservato
            Me.idAllegati = idAllegati
        End Sub
    End Class
    
    ''' <summary>
    ''' Shaped exactly like SolutionDOC_AggiornaPercorsoAllegatiRequest and
    ''' SolutionDOC_GetAllegatiRequest (user, password, document id). Only WrapperName tells these
    ''' operations apart, so it is all that separates removing every attachment from a read-only
    ''' call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDOC_RimuoviTuttiAllegati", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDOC_RimuoviTuttiAllegatiRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public pwd As Byte()
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public idDocumentoConservato As Long
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal username As String, ByVal pwd() As Byte, ByVal idDocumentoConservato As Long)
            MyBase.New
            Me.username = username
            Me.pwd = pwd
            Me.idDocumentoConservato = idDocumentoConservato
        End Sub
    End Class
    
    ''' <summary>
    ''' Changes only the title of a single attachment, addressed by its own idAllegato rather than
    ''' by the document id used in the add and remove requests.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDOC_ModificaTitoloAllegato", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDOC_ModificaTitoloAllegatoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public pwd As Byte()
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public idAllegato As Long
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public titolo As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal username As String, ByVal pwd() As Byte, ByVal idAllegato As Long, ByVal titolo As String)
            MyBase.New
            Me.username = username
            Me.pwd = pwd
            Me.idAllegato = idAllegato
            Me.titolo = titolo
        End Sub
    End Class
    
    ''' <summary>
    ''' Same shape as the title request, with note at order 3 in place of titolo. The element name
    ''' note comes from the field name, so the two requests are told apart by both wrapper and
    ''' element name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDOC_ModificaNoteAllegato", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDOC_ModificaNoteAllegatoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public pwd As Byte()
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public idAllegato As Long
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public note As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal username As String, ByVal pwd() As Byte, ByVal idAllegato As Long, ByVal note As String)
            MyBase.New
            Me.username = username
            Me.pwd = pwd
            Me.idAllegato = idAllegato
            Me.note = note
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries title and note together for one attachment, at orders 3 and 4. Since titolo and note
    ''' are both strings, swapping the last two constructor arguments compiles and silently sends
    ''' each value in the wrong element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDOC_ModificaAllegato", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDOC_ModificaAllegatoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public pwd As Byte()
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public idAllegato As Long
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public titolo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public note As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal username As String, ByVal pwd() As Byte, ByVal idAllegato As Long, ByVal titolo As String, ByVal note As String)
            MyBase.New
            Me.username = username
            Me.pwd = pwd
            Me.idAllegato = idAllegato
            Me.titolo = titolo
            Me.note = note
        End Sub
    End Class
    
    ''' <summary>
    ''' Needs only the credentials and the stored document's id. No path is carried in the message,
    ''' so whatever path is used is decided on the service side.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDOC_AggiornaPercorsoAllegati", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDOC_AggiornaPercorsoAllegatiRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public pwd As Byte()
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public idDocumentoConservato As Long
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal username As String, ByVal pwd() As Byte, ByVal idDocumentoConservato As Long)
            MyBase.New
            Me.username = username
            Me.pwd = pwd
            Me.idDocumentoConservato = idDocumentoConservato
        End Sub
    End Class
    
    ''' <summary>
    ''' Asks for the attachments of one stored document. Its reply type is not part of these
    ''' classes, so the shape of the returned list is defined elsewhere.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDOC_GetAllegati", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDOC_GetAllegatiRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public pwd As Byte()
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public idDocumentoConservato As Long
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal username As String, ByVal pwd() As Byte, ByVal idDocumentoConservato As Long)
            MyBase.New
            Me.username = username
            Me.pwd = pwd
            Me.idDocumentoConservato = idDocumentoConservato
        End Sub
    End Class
    
    ''' <summary>
    ''' Requests the content of one attachment by idAllegato; the reply comes back as
    ''' SolutionDOC_ScaricaAllegatoResponse below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDOC_ScaricaAllegato", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDOC_ScaricaAllegatoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public pwd As Byte()
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public idAllegato As Long
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal username As String, ByVal pwd() As Byte, ByVal idAllegato As Long)
            MyBase.New
            Me.username = username
            Me.pwd = pwd
            Me.idAllegato = idAllegato
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply for the attachment download, with its own wrapper name ending in Response. It has
    ''' no credential fields: just the result bytes at order 0 and a message string at order 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDOC_ScaricaAllegatoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDOC_ScaricaAllegatoResponse
        
        ''' <summary>
        ''' The attachment content, decoded from base64 text back into a byte array when the reply
        ''' is read. The field name is also the result element name, so renaming it would stop the
        ''' reply value from being read into this field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SolutionDOC_ScaricaAllegatoResult() As Byte
        
        ''' <summary>
        ''' A second body member carried alongside the result. Nothing in this class links the two,
        ''' so callers need to look at both the bytes and this string rather than assume one implies
        ''' the other.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public errorMsg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Mostly of use for building a reply by hand, for example in a test; the array is stored
        ''' by reference.
        ''' </summary>
        Public Sub New(ByVal SolutionDOC_ScaricaAllegatoResult() As Byte, ByVal errorMsg As String)
            MyBase.New
            Me.SolutionDOC_ScaricaAllegatoResult = SolutionDOC_ScaricaAllegatoResult
            Me.errorMsg = errorMsg
        End Sub
    End Class
    
    ''' <summary>
    ''' Copies attachments from one stored document to another. Source and target are separate Long
    ''' members at orders 2 and 3, followed by the attachment id list at order 4.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDOC_CopiaAllegati", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDOC_CopiaAllegatiRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public pwd As Byte()
        
        ''' <summary>
        ''' Source and destination are both Long, so swapping them in a constructor call compiles
        ''' and copies in the opposite direction; named arguments in callers avoid that mistake.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public idDocumentoConservatoOrigine As Long
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public idDocumentoConservatoDestinazione As Long
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public idAllegati() As Long
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order matches the Order attributes: source document, then destination, then
        ''' the ids of the attachments to copy.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal pwd() As Byte, ByVal idDocumentoConservatoOrigine As Long, ByVal idDocumentoConservatoDestinazione As Long, ByVal idAllegati() As Long)
            MyBase.New
            Me.username = username
            Me.pwd = pwd
            Me.idDocumentoConservatoOrigine = idDocumentoConservatoOrigine
            Me.idDocumentoConservatoDestinazione = idDocumentoConservatoDestinazione
            Me.idAllegati = idAllegati
        End Sub
    End Class
End Namespace
