' Defines the request message shapes for a set of SOAP operations that list, search, page through
' and create folder records and query document information. Every class is a wrapped message
' contract in which the user alias and a password byte array come first, followed by the fields
' specific to the operation. The Order values fix the sequence of the body elements. Each class
' has a parameterless constructor for the serializer and a full constructor that only copies its
' arguments into the public fields, so no argument is validated or transformed here.
Option Strict On
Option Explicit On


Namespace CalriTec
    
    ''' <summary>
    ''' With IsWrapped set, the serialized body is one element named by WrapperName in
    ''' WrapperNamespace, holding the members below; changing either string or any member name
    ''' changes the XML the service must accept. DebuggerStepThrough makes the debugger step over
    ''' these constructors, and EditorBrowsable Advanced can hide the type from code completion.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetCartellineFiglie", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetCartellineFiglieRequest
        
        ''' <summary>
        ''' The element name comes from the field name and is case-sensitive in XML, so renaming
        ''' this field changes what goes on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        ''' <summary>
        ''' The XmlElement DataType makes the XmlSerializer write these bytes as base64 text inside
        ''' the element; the array itself is sent unaltered.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        ''' <summary>
        ''' Order 2 places this element after the password element; the service reads body members
        ''' in this sequence.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public padre As String
        
        ''' <summary>
        ''' Needed so the serializer can create the object before filling its fields; every field
        ''' starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments are stored as given, so a Nothing argument becomes a Nothing field and reaches
        ''' the serializer as such.
        ''' </summary>
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal padre As String)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            ' Arrays are reference types, so this stores the caller's array rather than a copy.
            ' Changing its bytes after construction changes what is sent.
            Me.Password = Password
            Me.padre = padre
        End Sub
    End Class
    
    ''' <summary>
    ''' Same members as the unpaged child-folder request, plus a page number as the last body
    ''' element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetCartellineFiglieImpaginate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetCartellineFiglieImpaginateRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public padre As String
        
        ''' <summary>
        ''' An Integer, so it is never Nothing. An object built with the parameterless constructor
        ''' sends 0 unless this field is set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public PaginaAttuale As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The argument order follows the element Order values, with the page number last.
        ''' </summary>
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal padre As String, ByVal PaginaAttuale As Integer)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
            Me.padre = padre
            Me.PaginaAttuale = PaginaAttuale
        End Sub
    End Class
    
    ''' <summary>
    ''' Searches by folder name rather than by parent. Apart from that field it has the same alias
    ''' and password layout as the other requests.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_SearchCartelline", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_SearchCartellineRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        ''' <summary>
        ''' Sent as a plain string element at Order 2; this class does not trim, check or change the
        ''' name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public NomeCartella As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Performs no checks, so an empty or Nothing name is passed to the service unchanged.
        ''' </summary>
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal NomeCartella As String)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
            Me.NomeCartella = NomeCartella
        End Sub
    End Class
    
    ''' <summary>
    ''' Paged form of the folder-name search. It adds the page number after the name, matching the
    ''' way the paged child-folder request extends its unpaged form.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_SearchCartellineImpaginate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_SearchCartellineImpaginateRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public NomeCartella As String
        
        ''' <summary>
        ''' Defaults to 0 when set through the parameterless constructor, because Integer fields
        ''' start at zero.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public PaginaAttuale As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal NomeCartella As String, ByVal PaginaAttuale As Integer)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
            Me.NomeCartella = NomeCartella
            Me.PaginaAttuale = PaginaAttuale
        End Sub
    End Class
    
    ''' <summary>
    ''' Requests a list keyed by a folder identifier. The identifier is typed as a string, not a
    ''' number.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetElencoCartelline", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetElencoCartellineRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        ''' <summary>
        ''' Kept as a string, so the service receives exactly the text supplied, including any
        ''' leading zeros or spaces.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public IdCartella As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal IdCartella As String)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
            Me.IdCartella = IdCartella
        End Sub
    End Class
    
    ''' <summary>
    ''' Asks for the code of a single folder record, which is identified by the string field below.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetCodiceCartellina", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetCodiceCartellinaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        ''' <summary>
        ''' Written with a lowercase first letter, and that spelling becomes the XML element name.
        ''' It must match the name the service expects.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public idCartellina As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal idCartellina As String)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
            Me.idCartellina = idCartellina
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries only the alias and password, so this operation's request body has no other fields.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetListDocLock", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetListDocLockRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Only two arguments, matching the two body members. The password array is stored by
        ''' reference, as in the other requests.
        ''' </summary>
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
        End Sub
    End Class
    
    ''' <summary>
    ''' Identifies a single document by a string identifier, sent after the credentials.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetInfoDocument", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetInfoDocumentRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        ''' <summary>
        ''' Its name and Order match the same field in the index-field request below, so both
        ''' messages lay out their bodies the same way.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public Id_Documento As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal Id_Documento As String)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
            Me.Id_Documento = Id_Documento
        End Sub
    End Class
    
    ''' <summary>
    ''' Same body layout as the document-info request; only the wrapper name, and so the operation,
    ''' differs.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetCampiIndiceDoc", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetCampiIndiceDocRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        ''' <summary>
        ''' The identifier is passed through as text, and this class does not parse or check its
        ''' format.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public Id_Documento As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal Id_Documento As String)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
            Me.Id_Documento = Id_Documento
        End Sub
    End Class
    
    ''' <summary>
    ''' Creates a folder under a parent. The body carries the parent identifier, then the name, then
    ''' the description, in that order.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_AddCartellina", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_AddCartellinaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        ''' <summary>
        ''' The parent is given by a string identifier. This class does not check that it is present
        ''' before sending.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public Idpadre As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public NomeCartella As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public Descrizione As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills all five body members in the same order as their Order values, 0 to 4.
        ''' </summary>
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal Idpadre As String, ByVal NomeCartella As String, ByVal Descrizione As String)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
            Me.Idpadre = Idpadre
            Me.NomeCartella = NomeCartella
            Me.Descrizione = Descrizione
        End Sub
    End Class
    
    ''' <summary>
    ''' Has the same members as the folder-creation request plus a folder code as the final element.
    ''' Unlike its neighbours, the class name has no Request suffix, so callers must use this exact
    ''' name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_AddCartellinaCodiceCartella", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_AddCartellinaCodiceCartella
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public Idpadre As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public NomeCartella As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public Descrizione As String
        
        ''' <summary>
        ''' Order 5 places the code after the description. The first five elements line up with the
        ''' plain folder-creation request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public CodiceCartella As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Six arguments, with the code last, copied directly into the matching fields.
        ''' </summary>
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal Idpadre As String, ByVal NomeCartella As String, ByVal Descrizione As String, ByVal CodiceCartella As String)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
            Me.Idpadre = Idpadre
            Me.NomeCartella = NomeCartella
            Me.Descrizione = Descrizione
            Me.CodiceCartella = CodiceCartella
        End Sub
    End Class
    
    ''' <summary>
    ''' Looks up a document by two integer identifiers and a file name, not by a document
    ''' identifier. Member names start in lowercase, and those spellings are the element names sent.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetStatoDocumento", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetStatoDocumentoRequest
        
        ''' <summary>
        ''' Lowercase, unlike the Alias_Utente field in the earlier classes; the wrapped body uses
        ''' this exact spelling.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public password() As Byte
        
        ''' <summary>
        ''' Both identifiers are Integers and so always produce a value. With the parameterless
        ''' constructor they are sent as 0 unless assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public id_Azienda As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public id_Tipologia As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public nomeFile As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters share the field names, so Me is needed to tell each field apart from its
        ''' argument.
        ''' </summary>
        Public Sub New(ByVal alias_Utente As String, ByVal password() As Byte, ByVal id_Azienda As Integer, ByVal id_Tipologia As Integer, ByVal nomeFile As String)
            MyBase.New
            Me.alias_Utente = alias_Utente
            Me.password = password
            Me.id_Azienda = id_Azienda
            Me.id_Tipologia = id_Tipologia
            Me.nomeFile = nomeFile
        End Sub
    End Class
    
    ''' <summary>
    ''' Uses the same five members and order as the document-status request, but a different wrapper
    ''' name. The service therefore treats it as a separate operation with an identical body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetIdDocumento", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetIdDocumentoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public password() As Byte
        
        ''' <summary>
        ''' Same as the status request: an Integer that is sent as 0 if not assigned after
        ''' parameterless construction.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public id_Azienda As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public id_Tipologia As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public nomeFile As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Mirrors the status request constructor exactly. The two classes differ only in the
        ''' wrapper name set in the attribute above.
        ''' </summary>
        Public Sub New(ByVal alias_Utente As String, ByVal password() As Byte, ByVal id_Azienda As Integer, ByVal id_Tipologia As Integer, ByVal nomeFile As String)
            MyBase.New
            Me.alias_Utente = alias_Utente
            Me.password = password
            Me.id_Azienda = id_Azienda
            Me.id_Tipologia = id_Tipologia
            Me.nomeFile = nomeFile
        End Sub
    End Class
    
End Namespace
