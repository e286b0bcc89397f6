' Defines wrapped request message contracts for a WCF service, one class per operation, each
' carrying a user name and a byte-array password followed by values specific to that operation.
' The serializer writes each class as one XML element named by its WrapperName, with the public
' fields emitted as child elements in their Order sequence. Each class has an empty constructor
' for deserialization and a full constructor that copies its arguments into the fields without
' checking them. The classes share no state; each instance stands alone.
Option Strict On
Option Explicit On


Namespace CalriTec
    
    ''' <summary>
    ''' The wrapper element name and namespace must match what the service expects for this
    ''' operation, character for character. XML names are case-sensitive, so changing either breaks
    ''' the message even if the fields stay the same. DebuggerStepThrough makes the debugger skip
    ''' over these members, and EditorBrowsable Advanced can hide the class from code completion.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDOC_CopiaTuttiAllegati", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDOC_CopiaTuttiAllegatiRequest
        
        ''' <summary>
        ''' With no Name set on MessageBodyMember, the field name itself becomes the XML element
        ''' name, so renaming this field changes the wire format. Order 0 places it first inside the
        ''' wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public username As String
        
        ''' <summary>
        ''' The XmlElement attribute makes XmlSerializer write the byte array as base64 text. The
        ''' bytes are sent as given; this class applies no encoding or hashing to them.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public pwd As Byte()
        
        ''' <summary>
        ''' Long maps to a 64-bit integer element. Orders 2 and 3 put the origin id before the
        ''' destination id, and nothing here stops the two ids from being equal or zero.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public idDocumentoConservatoOrigine As Long
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public idDocumentoConservatoDestinazione As Long
        
        ''' <summary>
        ''' This public parameterless constructor lets serializers that require one create an empty
        ''' instance and fill the fields afterwards. Removing it breaks deserialization for those
        ''' serializers.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the four arguments straight into the fields with no validation. The pwd array is
        ''' stored by reference, so later changes the caller makes to that array show up in this
        ''' request until it is serialized.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal pwd As Byte(), ByVal idDocumentoConservatoOrigine As Long, ByVal idDocumentoConservatoDestinazione As Long)
            MyBase.New
            Me.username = username
            Me.pwd = pwd
            Me.idDocumentoConservatoOrigine = idDocumentoConservatoOrigine
            Me.idDocumentoConservatoDestinazione = idDocumentoConservatoDestinazione
        End Sub
    End Class
    
    ''' <summary>
    ''' The same wrapper rules apply as in the other contracts. This one adds a fifth body member,
    ''' so its wire layout is username, pwd, the two document ids and then idAllegati, in that
    ''' order.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDOC_SpostaAllegati", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDOC_SpostaAllegatiRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public pwd As Byte()
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public idDocumentoConservatoOrigine As Long
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public idDocumentoConservatoDestinazione As Long
        
        ''' <summary>
        ''' This is the only array of numbers in the file. The constructor accepts Nothing or an
        ''' empty array unchanged, leaving that case to whatever consumes the message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public idAllegati() As Long
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal username As String, ByVal pwd As Byte(), ByVal idDocumentoConservatoOrigine As Long, ByVal idDocumentoConservatoDestinazione As Long, ByVal idAllegati() As Long)
            MyBase.New
            Me.username = username
            Me.pwd = pwd
            Me.idDocumentoConservatoOrigine = idDocumentoConservatoOrigine
            Me.idDocumentoConservatoDestinazione = idDocumentoConservatoDestinazione
            ' Like pwd, the idAllegati array is kept by reference, so the caller should not modify
            ' it after building the request and before it is sent.
            Me.idAllegati = idAllegati
        End Sub
    End Class
    
    ''' <summary>
    ''' This class has the same four body members, types and Order values as
    ''' SolutionDOC_CopiaTuttiAllegatiRequest. Only the WrapperName tells the two messages apart on
    ''' the wire.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDOC_SpostaTuttiAllegati", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDOC_SpostaTuttiAllegatiRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public pwd As Byte()
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public idDocumentoConservatoOrigine As Long
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public idDocumentoConservatoDestinazione As Long
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal username As String, ByVal pwd As Byte(), ByVal idDocumentoConservatoOrigine As Long, ByVal idDocumentoConservatoDestinazione As Long)
            MyBase.New
            Me.username = username
            Me.pwd = pwd
            Me.idDocumentoConservatoOrigine = idDocumentoConservatoOrigine
            Me.idDocumentoConservatoDestinazione = idDocumentoConservatoDestinazione
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries one document id instead of an origin and destination pair. The credential fields
    ''' keep the username and pwd naming used by the first three contracts.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDOC_GetVersioniDocumento", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDOC_GetVersioniDocumentoRequest
        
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
        
        Public Sub New(ByVal username As String, ByVal pwd As Byte(), ByVal idDocumentoConservato As Long)
            MyBase.New
            Me.username = username
            Me.pwd = pwd
            Me.idDocumentoConservato = idDocumentoConservato
        End Sub
    End Class
    
    ''' <summary>
    ''' This wrapper name starts with SolutionDoc rather than SolutionDOC. Because XML names are
    ''' case-sensitive, it has to be kept exactly as written to match the element the service
    ''' expects.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDoc_DownloadVersioneDocumento", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDoc_DownloadVersioneDocumentoRequest
        
        ''' <summary>
        ''' This contract names its credentials Alias_Utente and Password instead of username and
        ''' pwd. Since field names become element names, renaming them to match the other classes
        ''' would change what is sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password As Byte()
        
        ''' <summary>
        ''' Identifies a single version by a 64-bit id, sent third after the two credential
        ''' elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public idVersioneDocumento As Long
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Alias_Utente As String, ByVal Password As Byte(), ByVal idVersioneDocumento As Long)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
            Me.idVersioneDocumento = idVersioneDocumento
        End Sub
    End Class
    
    ''' <summary>
    ''' Has only the two credential members, so the body holds nothing but Alias_Utente and Password
    ''' inside the wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDOC_DatiInstallazione", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDOC_DatiInstallazioneRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password As Byte()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Alias_Utente As String, ByVal Password As Byte())
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
        End Sub
    End Class
    
    ''' <summary>
    ''' The Queue_ contracts mix naming, with username in lower case and Password capitalized. Each
    ''' must stay as written because the element names come from the fields.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Queue_Initializing", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Queue_InitializingRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password As Byte()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal username As String, ByVal Password As Byte())
            MyBase.New
            Me.username = username
            Me.Password = Password
        End Sub
    End Class
    
    ''' <summary>
    ''' This class carries six members, more than any other class here, sent in Order 0 to 5: the
    ''' credentials, the transaction string, the server path, the data bytes and a 64-bit offset.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Queue_Transferring", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Queue_TransferringRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password As Byte()
        
        ''' <summary>
        ''' transactionGUID is a plain String. No format check is made here, so any text, including
        ''' Nothing, is passed on.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public transactionGUID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public pathFileZipServer As String
        
        ''' <summary>
        ''' Like the password, buffer is written as base64 text, which grows the payload by about a
        ''' third over the raw byte count. For example, 3,000 bytes become 4,000 base64 characters.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public buffer() As Byte
        
        ''' <summary>
        ''' Because offset is a Long, positions beyond 2,147,483,647 still fit. Nothing in this
        ''' class relates offset to buffer.Length.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public offset As Long
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both byte arrays, Password and buffer, are stored by reference. A caller that refills
        ''' one buffer for several requests must not change it until each request has been
        ''' serialized.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal Password As Byte(), ByVal transactionGUID As String, ByVal pathFileZipServer As String, ByVal buffer() As Byte, ByVal offset As Long)
            MyBase.New
            Me.username = username
            Me.Password = Password
            Me.transactionGUID = transactionGUID
            Me.pathFileZipServer = pathFileZipServer
            Me.buffer = buffer
            Me.offset = offset
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries no data bytes, just the credentials, the transaction string and the server path, in
    ''' Order 0 to 3.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Queue_Archiving", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Queue_ArchivingRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password As Byte()
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public transactionGUID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public pathFileZipServer As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal username As String, ByVal Password As Byte(), ByVal transactionGUID As String, ByVal pathFileZipServer As String)
            MyBase.New
            Me.username = username
            Me.Password = Password
            Me.transactionGUID = transactionGUID
            Me.pathFileZipServer = pathFileZipServer
        End Sub
    End Class
    
    ''' <summary>
    ''' Has the same members and Order as Queue_ArchivingRequest, so the wrapper name alone tells
    ''' the two operation elements apart.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Queue_TransferringLocale", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Queue_TransferringLocaleRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password As Byte()
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public transactionGUID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public pathFileZipServer As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal username As String, ByVal Password As Byte(), ByVal transactionGUID As String, ByVal pathFileZipServer As String)
            MyBase.New
            Me.username = username
            Me.Password = Password
            Me.transactionGUID = transactionGUID
            Me.pathFileZipServer = pathFileZipServer
        End Sub
    End Class
    
    ''' <summary>
    ''' The identifier field here is named guid rather than transactionGUID, so the element sent is
    ''' guid. Renaming it to match the other Queue_ classes would change the wire format.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Queue_DeleteProcess", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Queue_DeleteProcessRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password As Byte()
        
        ''' <summary>
        ''' Typed as String like transactionGUID, so the value is not checked for GUID form before
        ''' sending.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public guid As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal username As String, ByVal Password As Byte(), ByVal guid As String)
            MyBase.New
            Me.username = username
            Me.Password = Password
            Me.guid = guid
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetGruppiUtente", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetGruppiUtenteRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password As Byte()
        
        ''' <summary>
        ''' idUtente is a String here, unlike the Long ids in the document contracts, so it goes on
        ''' the wire as text and is not checked for being numeric.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public idUtente As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Alias_Utente As String, ByVal Password As Byte(), ByVal idUtente As String)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
            Me.idUtente = idUtente
        End Sub
    End Class
    
    ''' <summary>
    ''' Has the same two-credential layout as SolutionDOC_DatiInstallazioneRequest and
    ''' Pdfcreator_CheckUtenteRequest; the three differ only in WrapperName.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCurrentUserProfile", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCurrentUserProfileRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password As Byte()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Alias_Utente As String, ByVal Password As Byte())
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
        End Sub
    End Class
    
    ''' <summary>
    ''' The simplest shape in the file: a wrapper holding only Alias_Utente and Password, so the
    ''' body of this operation carries nothing but credentials.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Pdfcreator_CheckUtente", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Pdfcreator_CheckUtenteRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password As Byte()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' As in every contract here, the constructor assigns without checks. An empty or Nothing
        ''' Password array is passed through unchanged.
        ''' </summary>
        Public Sub New(ByVal Alias_Utente As String, ByVal Password As Byte())
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
        End Sub
    End Class
End Namespace
