' Defines the WCF message contracts that a client sends for check-out, unlock, check-in and
' document-list SOAP operations, and the two replies it reads back from check-out and from one
' check-in variant. Each class becomes one wrapped SOAP body element, named and namespaced by its
' MessageContractAttribute. Each public field becomes a child element whose position is fixed by
' its Order value. A caller fills a request through the parameterized constructor or by setting
' fields after the empty one, then hands it to the WCF channel for serialization. The classes
' share no state, do not inherit from one another, and none of the constructors validate their
' arguments.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace CalriTec
    
    ''' <summary>
    ''' Request for the check-out operation that also carries an exclusion string. The body holds
    ''' four elements in the order Alias_Utente, Password, elencoIdDocumento, elencoEsclusi. Here
    ''' the wrapper element name matches the class name, but the reply class below has a different
    ''' name from its wrapper, so map by WrapperName and not by class name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDocRemoteClient_CheckOutDocumentiConservatiInfoEsclusi", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDocRemoteClient_CheckOutDocumentiConservatiInfoEsclusi
        
        ''' <summary>
        ''' Order 0 puts this element first inside the wrapper. The Order values in a class decide
        ''' the element sequence, so renumbering or inserting a member changes the XML the service
        ''' receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        ''' <summary>
        ''' With DataType base64Binary, the XmlSerializer writes the byte array as base64 text, so
        ''' the three bytes 1, 2, 3 go on the wire as "AQID".
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        ''' <summary>
        ''' Sent as one opaque string, because this class neither splits nor checks its content.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public elencoIdDocumento As String
        
        ''' <summary>
        ''' The reply class also has an elencoEsclusi member, at Order 1, so the service can send
        ''' back a value for this field next to the result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public elencoEsclusi As String
        
        ''' <summary>
        ''' Leaves every field as Nothing, so fields can be assigned one at a time before the
        ''' message is sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores each argument as given. The Password array is kept by reference, not copied, so
        ''' changing the caller's array before the send also changes what this message carries.
        ''' </summary>
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal elencoIdDocumento As String, ByVal elencoEsclusi As String)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
            Me.elencoIdDocumento = elencoIdDocumento
            Me.elencoEsclusi = elencoEsclusi
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to the check-out request above. The wrapper element is the Response name even though
    ''' the class name ends in 1, and WCF matches the reply by that WrapperName.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDocRemoteClient_CheckOutDocumentiConservatiInfoEsclusiResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDocRemoteClient_CheckOutDocumentiConservatiInfoEsclusi1
        
        ''' <summary>
        ''' The result is a byte array, so it arrives as base64 text and is decoded back into bytes.
        ''' Order 0 means it must be the first child of the response wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SolutionDocRemoteClient_CheckOutDocumentiConservatiInfoEsclusiResult() As Byte
        
        ''' <summary>
        ''' Read the service's elencoEsclusi from here after the call, because the request object's
        ''' field is a separate member and does not update when the reply arrives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public elencoEsclusi As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets both reply members in one step, keeping the array reference as passed.
        ''' </summary>
        Public Sub New(ByVal SolutionDocRemoteClient_CheckOutDocumentiConservatiInfoEsclusiResult() As Byte, ByVal elencoEsclusi As String)
            MyBase.New
            Me.SolutionDocRemoteClient_CheckOutDocumentiConservatiInfoEsclusiResult = SolutionDocRemoteClient_CheckOutDocumentiConservatiInfoEsclusiResult
            Me.elencoEsclusi = elencoEsclusi
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the unlock operation, with three body elements: credentials first, then the
    ''' document identifier string. Its wrapper name drops the Request suffix that the class name
    ''' carries.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDocRemoteClient_UnLockDocumentiCheckOut", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDocRemoteClient_UnLockDocumentiCheckOutRequest
        
        ''' <summary>
        ''' This member and Password repeat, with the same Order 0 and 1, in every request class
        ''' here, so a credential format change has to be made in each class separately.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        ''' <summary>
        ''' Same Order 2 position and type as elencoIdDocumento in the check-out request, so callers
        ''' can pass the same string to both operations.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public elencoIdDocumento As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the three fields in their Order sequence. Nothing is allowed for any argument
        ''' and is stored unchanged.
        ''' </summary>
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal elencoIdDocumento As String)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
            Me.elencoIdDocumento = elencoIdDocumento
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for plain check-in. It uploads FileCheckInZip as bytes, with no exclusion data,
    ''' unlike the two variants that follow.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDocRemoteClient_CheckInDocumentiConservati", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDocRemoteClient_CheckInDocumentiConservatiRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        ''' <summary>
        ''' Order 1 credential bytes, base64-encoded in the same way as in the other requests.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        ''' <summary>
        ''' Base64 grows the payload by about a third, so a 3000-byte array becomes 4000 characters
        ''' in the message body. Keep this in mind for transport size limits on large uploads.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public FileCheckInZip() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the file bytes by reference, so the caller must not reuse or clear that array
        ''' until the call has been serialized.
        ''' </summary>
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal FileCheckInZip() As Byte)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
            Me.FileCheckInZip = FileCheckInZip
        End Sub
    End Class
    
    ''' <summary>
    ''' Check-in variant that adds one exclusion string after the file bytes, giving four elements
    ''' with Order 0 to 3.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDocRemoteClient_CheckInDocumentiConservatiInfoEsclusi", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDocRemoteClient_CheckInDocumentiConservatiInfoEsclusi
        
        ''' <summary>
        ''' Credential member at the same Order 0 as in the plain check-in request, so the two
        ''' requests differ only by the extra trailing member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        ''' <summary>
        ''' Same base64 treatment and Order 2 slot as the plain check-in file.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public FileCheckInZip() As Byte
        
        ''' <summary>
        ''' Order 3 places this after the file element. Moving it ahead of FileCheckInZip would
        ''' reorder the wire XML.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public elencoEsclusi As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Argument order matches the Order values, with the file before the exclusion string.
        ''' </summary>
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal FileCheckInZip() As Byte, ByVal elencoEsclusi As String)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
            Me.FileCheckInZip = FileCheckInZip
            Me.elencoEsclusi = elencoEsclusi
        End Sub
    End Class
    
    ''' <summary>
    ''' Check-in variant that carries two strings after the file: descrizioneEsclusi at Order 3 and
    ''' elencoDocEsclusi at Order 4.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDocRemoteClient_CheckInDocumentiConservatiInfoDocEsclusi", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDocRemoteClient_CheckInDocumentiConservatiInfoDocEsclusi
        
        ''' <summary>
        ''' Credentials occupy Order 0 and 1 here too, so the file stays at Order 2 across all three
        ''' check-in requests.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public FileCheckInZip() As Byte
        
        ''' <summary>
        ''' Sent as a plain string element; nothing here ties its content to elencoDocEsclusi.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public descrizioneEsclusi As String
        
        ''' <summary>
        ''' Last request element. Both trailing strings also appear in the reply class below, at
        ''' Order 1 and 2.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public elencoDocEsclusi As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The last two parameters are both String, so swapping descrizioneEsclusi and
        ''' elencoDocEsclusi compiles without error and silently sends them in the wrong elements.
        ''' </summary>
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal FileCheckInZip() As Byte, ByVal descrizioneEsclusi As String, ByVal elencoDocEsclusi As String)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
            Me.FileCheckInZip = FileCheckInZip
            Me.descrizioneEsclusi = descrizioneEsclusi
            Me.elencoDocEsclusi = elencoDocEsclusi
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to the InfoDocEsclusi check-in. Unlike the check-out reply, its result is a String, so
    ''' it has no base64 attribute and arrives as plain text.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDocRemoteClient_CheckInDocumentiConservatiInfoDocEsclusiResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDocRemoteClient_CheckInDocumentiConservatiInfoDocEsclusi1
        
        ''' <summary>
        ''' Order 0 result string, followed by the two exclusion strings the service sends back.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public SolutionDocRemoteClient_CheckInDocumentiConservatiInfoDocEsclusiResult As String
        
        ''' <summary>
        ''' A reply member separate from the request's field of the same name, so read it here after
        ''' the call.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public descrizioneEsclusi As String
        
        ''' <summary>
        ''' Last element of the reply wrapper at Order 2.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public elencoDocEsclusi As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Three String parameters in Order sequence. A positional mix-up is not caught by the
        ''' compiler.
        ''' </summary>
        Public Sub New(ByVal SolutionDocRemoteClient_CheckInDocumentiConservatiInfoDocEsclusiResult As String, ByVal descrizioneEsclusi As String, ByVal elencoDocEsclusi As String)
            MyBase.New
            Me.SolutionDocRemoteClient_CheckInDocumentiConservatiInfoDocEsclusiResult = SolutionDocRemoteClient_CheckInDocumentiConservatiInfoDocEsclusiResult
            Me.descrizioneEsclusi = descrizioneEsclusi
            Me.elencoDocEsclusi = elencoDocEsclusi
        End Sub
    End Class
    
    ''' <summary>
    ''' Search request with 16 body elements: credentials, three filter strings, ten indice fields
    ''' and fulltext, at Order 0 through 15.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDocRemoteClient_GetElencoDocumentiRecupero", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDocRemoteClient_GetElencoDocumentiRecuperoRequest
        
        ''' <summary>
        ''' Same credential pair as every other request, here followed by the search filters.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        ''' <summary>
        ''' Every filter value is declared as String, so numeric-looking identifiers travel as text
        ''' and any parsing is left to the service.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public ID_Azienda As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public Id_Tipologia As String
        
        ''' <summary>
        ''' Order 4 comes just before the indice block, which always starts at Order 5.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public annoArchiviazione As String
        
        ''' <summary>
        ''' For each indiceN the Order is N plus 4, so indice1 is 5, indice7 is 11 and indice10 is
        ''' 14.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public indice1 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public indice2 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
        Public indice3 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
        Public indice4 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9)>  _
        Public indice5 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10)>  _
        Public indice6 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=11)>  _
        Public indice7 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=12)>  _
        Public indice8 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=13)>  _
        Public indice9 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=14)>  _
        Public indice10 As String
        
        ''' <summary>
        ''' Order 15 makes this the final element of this request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=15)>  _
        Public fulltext As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sixteen positional parameters, fifteen of them String. An argument placed in the wrong
        ''' slot, for example indice3 where indice4 belongs, compiles and sends that value under the
        ''' wrong element.
        ''' </summary>
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal ID_Azienda As String, ByVal Id_Tipologia As String, ByVal annoArchiviazione As String, ByVal indice1 As String, ByVal indice2 As String, ByVal indice3 As String, ByVal indice4 As String, ByVal indice5 As String, ByVal indice6 As String, ByVal indice7 As String, ByVal indice8 As String, ByVal indice9 As String, ByVal indice10 As String, ByVal fulltext As String)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
            Me.ID_Azienda = ID_Azienda
            Me.Id_Tipologia = Id_Tipologia
            Me.annoArchiviazione = annoArchiviazione
            Me.indice1 = indice1
            Me.indice2 = indice2
            Me.indice3 = indice3
            Me.indice4 = indice4
            Me.indice5 = indice5
            Me.indice6 = indice6
            Me.indice7 = indice7
            Me.indice8 = indice8
            Me.indice9 = indice9
            Me.indice10 = indice10
            Me.fulltext = fulltext
        End Sub
    End Class
    
    ''' <summary>
    ''' Same search shape as GetElencoDocumentiRecupero with nomeFile added at Order 16. The two
    ''' classes share no base type, so a change to a common field must be made in both.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDocRemoteClient_GetElencoDocumentiRecuperoNomeFile", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDocRemoteClient_GetElencoDocumentiRecuperoNomeFile
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        ''' <summary>
        ''' Order 2 to 15 follow exactly the layout of the previous request, so the two classes can
        ''' be filled from the same values.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public ID_Azienda As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public Id_Tipologia As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public annoArchiviazione As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public indice1 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public indice2 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
        Public indice3 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
        Public indice4 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9)>  _
        Public indice5 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10)>  _
        Public indice6 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=11)>  _
        Public indice7 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=12)>  _
        Public indice8 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=13)>  _
        Public indice9 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=14)>  _
        Public indice10 As String
        
        ''' <summary>
        ''' Keeps Order 15 here so that nomeFile can follow at 16.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=15)>  _
        Public fulltext As String
        
        ''' <summary>
        ''' Added last, so the element order of every member before it is unchanged compared with
        ''' the previous request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=16)>  _
        Public nomeFile As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Seventeen positional parameters ending with nomeFile. Apart from the Password array they
        ''' are all String, so their order is not type-checked.
        ''' </summary>
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal ID_Azienda As String, ByVal Id_Tipologia As String, ByVal annoArchiviazione As String, ByVal indice1 As String, ByVal indice2 As String, ByVal indice3 As String, ByVal indice4 As String, ByVal indice5 As String, ByVal indice6 As String, ByVal indice7 As String, ByVal indice8 As String, ByVal indice9 As String, ByVal indice10 As String, ByVal fulltext As String, ByVal nomeFile As String)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
            Me.ID_Azienda = ID_Azienda
            Me.Id_Tipologia = Id_Tipologia
            Me.annoArchiviazione = annoArchiviazione
            Me.indice1 = indice1
            Me.indice2 = indice2
            Me.indice3 = indice3
            Me.indice4 = indice4
            Me.indice5 = indice5
            Me.indice6 = indice6
            Me.indice7 = indice7
            Me.indice8 = indice8
            Me.indice9 = indice9
            Me.indice10 = indice10
            Me.fulltext = fulltext
            Me.nomeFile = nomeFile
        End Sub
    End Class
    
    ''' <summary>
    ''' Paged search request with 19 body elements: the nomeFile search layout plus pageSize and
    ''' pageNumber at Order 17 and 18.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDocRemoteClient_GetElencoDocumentiPaging", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDocRemoteClient_GetElencoDocumentiPagingRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        ''' <summary>
        ''' Order 2 to 16 repeat the nomeFile request exactly, and only the two paging members
        ''' follow.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public ID_Azienda As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public Id_Tipologia As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public annoArchiviazione As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public indice1 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public indice2 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
        Public indice3 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
        Public indice4 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9)>  _
        Public indice5 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10)>  _
        Public indice6 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=11)>  _
        Public indice7 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=12)>  _
        Public indice8 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=13)>  _
        Public indice9 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=14)>  _
        Public indice10 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=15)>  _
        Public fulltext As String
        
        ''' <summary>
        ''' Keeps the Order 16 slot used by the nomeFile request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=16)>  _
        Public nomeFile As String
        
        ''' <summary>
        ''' Page size is a String and nothing checks it here. With Option Strict Off, passing the
        ''' Integer 20 to the constructor converts it silently to "20".
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=17)>  _
        Public pageSize As String
        
        ''' <summary>
        ''' Sent as text at the final Order 18 slot. Whether it counts from 0 or 1 is decided by the
        ''' service, not by this class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=18)>  _
        Public pageNumber As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Nineteen positional parameters whose order follows the Order values. pageSize and
        ''' pageNumber are adjacent Strings, so swapping them compiles and exchanges the two values
        ''' on the wire.
        ''' </summary>
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal ID_Azienda As String, ByVal Id_Tipologia As String, ByVal annoArchiviazione As String, ByVal indice1 As String, ByVal indice2 As String, ByVal indice3 As String, ByVal indice4 As String, ByVal indice5 As String, ByVal indice6 As String, ByVal indice7 As String, ByVal indice8 As String, ByVal indice9 As String, ByVal indice10 As String, ByVal fulltext As String, ByVal nomeFile As String, ByVal pageSize As String, ByVal pageNumber As String)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
            Me.ID_Azienda = ID_Azienda
            Me.Id_Tipologia = Id_Tipologia
            Me.annoArchiviazione = annoArchiviazione
            Me.indice1 = indice1
            Me.indice2 = indice2
            Me.indice3 = indice3
            Me.indice4 = indice4
            Me.indice5 = indice5
            Me.indice6 = indice6
            Me.indice7 = indice7
            Me.indice8 = indice8
            Me.indice9 = indice9
            Me.indice10 = indice10
            Me.fulltext = fulltext
            Me.nomeFile = nomeFile
            Me.pageSize = pageSize
            Me.pageNumber = pageNumber
        End Sub
    End Class
    
End Namespace
