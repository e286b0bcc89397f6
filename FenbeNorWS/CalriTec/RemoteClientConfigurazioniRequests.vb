' Defines the request messages for a set of service operations. Each class is a wrapped message
' contract: its public fields become child elements of one wrapper element in the tempuri.org
' namespace. A caller fills an instance, either through the parameterized constructor or by
' setting fields after the parameterless one, and passes it to the service channel, which writes
' the fields in their Order sequence. Every class begins with a user alias string at Order 0 and a
' password byte array at Order 1, sent as base64, followed by values specific to the operation.
' The classes share no state and need no call order among them, since each instance carries one
' request. Option Strict Off allows implicit narrowing conversions and late binding in this file,
' while Option Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace CalriTec
    
    ''' <summary>
    ''' Because IsWrapped is set, the body members are written inside a single element named by
    ''' WrapperName in WrapperNamespace, so both values must match the operation the service
    ''' exposes, and renaming either stops the service from recognising the message.
    ''' DebuggerStepThrough makes the debugger step over this class's code, and EditorBrowsable
    ''' Advanced can hide the type from code completion lists.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetIdUtenteLock", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetIdUtenteLockRequest
        
        ''' <summary>
        ''' No Name is given, so the element name is taken from the field name exactly, case
        ''' included. This field produces alias_Utente, while later contracts produce Alias_utente
        ''' or Alias_Utente, so renaming or recasing a field changes what goes on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public alias_Utente As String
        
        ''' <summary>
        ''' The base64Binary DataType tells the XML serializer to write the bytes as one base64 text
        ''' element instead of a list of numbers.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public password() As Byte
        
        ''' <summary>
        ''' The Order values fix the element sequence under the wrapper: 0 for the alias, 1 for the
        ''' password, then 2 for this id. As a Long it maps to a 64-bit integer element, unlike the
        ''' string ids used in the other contracts.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public idDocumento As Long
        
        ''' <summary>
        ''' The parameterless constructor leaves every field at its default: Nothing for the string
        ''' and the array, and 0 for idDocumento. A serializer can use it to create an empty
        ''' instance before it assigns the fields.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments follow the same sequence as the Order values. Nothing is validated, so
        ''' Nothing or an empty array is stored exactly as given.
        ''' </summary>
        Public Sub New(ByVal alias_Utente As String, ByVal password() As Byte, ByVal idDocumento As Long)
            MyBase.New
            Me.alias_Utente = alias_Utente
            ' Arrays are reference types, so only the reference is stored here. Changes a caller
            ' makes to the same array before the message is sent appear in the request.
            Me.password = password
            Me.idDocumento = idDocumento
        End Sub
    End Class
    
    ''' <summary>
    ''' This contract uses the same wrapped layout with five members. Its alias and password fields
    ''' are cased Alias_utente and Password, and those exact names are the element names sent for
    ''' this operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetCompletamentoAutomaticoIndici", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetCompletamentoAutomaticoIndiciRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Alias_utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        ''' <summary>
        ''' IdTipologia, nomeCampo and parolaDaCercare are all plain strings at Orders 2, 3 and 4,
        ''' so any numeric or structured value must already be text when it is assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public IdTipologia As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public nomeCampo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public parolaDaCercare As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Each parameter has the same name as a field, so the Me qualifier is what selects the
        ''' field in each assignment. Without it the argument would be assigned to itself and the
        ''' field would keep its default.
        ''' </summary>
        Public Sub New(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal IdTipologia As String, ByVal nomeCampo As String, ByVal parolaDaCercare As String)
            MyBase.New
            Me.Alias_utente = Alias_utente
            Me.Password = Password
            Me.IdTipologia = IdTipologia
            Me.nomeCampo = nomeCampo
            Me.parolaDaCercare = parolaDaCercare
        End Sub
    End Class
    
    ''' <summary>
    ''' This contract and the next one carry only the alias and the password, so on the wire the two
    ''' requests differ only in their wrapper element name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetIdentificatoriEspessioniPathCartellina", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetIdentificatoriEspessioniPathCartellinaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Alias_utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Alias_utente As String, ByVal Password() As Byte)
            MyBase.New
            Me.Alias_utente = Alias_utente
            Me.Password = Password
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetDTDArchiviazione", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetDTDArchiviazioneRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Alias_utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        ''' <summary>
        ''' As in every contract here, the parameterless constructor leaves both members as Nothing
        ''' until the caller sets them.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Alias_utente As String, ByVal Password() As Byte)
            MyBase.New
            Me.Alias_utente = Alias_utente
            Me.Password = Password
        End Sub
    End Class
    
    ''' <summary>
    ''' The one extra member is named Id_Tipologia, with an underscore. It therefore produces a
    ''' different element name from IdTipologia in the auto-completion contract, even though both
    ''' are strings at Order 2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetInfoScriptCompletamento", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetInfoScriptCompletamentoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Alias_utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public Id_Tipologia As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal Id_Tipologia As String)
            MyBase.New
            Me.Alias_utente = Alias_utente
            Me.Password = Password
            Me.Id_Tipologia = Id_Tipologia
        End Sub
    End Class
    
    ''' <summary>
    ''' This request carries six members, the most in this set, and mixes an array of strings, two
    ''' plain strings and a Boolean after the usual alias and password.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddCartellinaByPath", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddCartellinaByPathRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Alias_utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        ''' <summary>
        ''' Because PathCartellina is an array, it is serialized as a container element with one
        ''' child per entry, not as a single text value. An empty array and Nothing are both passed
        ''' through as given.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public PathCartellina() As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public Separator As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public IdVisiblita As String
        
        ''' <summary>
        ''' A Boolean cannot be Nothing, so after the parameterless constructor it is False and is
        ''' sent as False unless the caller changes it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public controllaPermessi As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal PathCartellina() As String, ByVal Separator As String, ByVal IdVisiblita As String, ByVal controllaPermessi As Boolean)
            MyBase.New
            Me.Alias_utente = Alias_utente
            Me.Password = Password
            Me.PathCartellina = PathCartellina
            Me.Separator = Separator
            Me.IdVisiblita = IdVisiblita
            Me.controllaPermessi = controllaPermessi
        End Sub
    End Class
    
    ''' <summary>
    ''' This request and the XML variant below share the alias, password, idAzienda and
    ''' UrlWebService. Here PathFileXml sits at Order 3, which pushes UrlWebService to Order 4.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDocRemoteClient_GetConfigurazioni", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDocRemoteClient_GetConfigurazioniRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public idAzienda As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public PathFileXml As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public UrlWebService As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Example: New("u", pwd, "7", "c.xml", "svc") yields elements in the order Alias_Utente,
        ''' Password, idAzienda, PathFileXml, UrlWebService, matching Orders 0 to 4.
        ''' </summary>
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal idAzienda As String, ByVal PathFileXml As String, ByVal UrlWebService As String)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
            Me.idAzienda = idAzienda
            Me.PathFileXml = PathFileXml
            Me.UrlWebService = UrlWebService
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDocRemoteClient_GetConfigurazioniXML", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDocRemoteClient_GetConfigurazioniXMLRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public idAzienda As String
        
        ''' <summary>
        ''' With no PathFileXml in this contract, UrlWebService takes Order 3. Order numbers belong
        ''' to each contract separately, so moving members between the two classes without
        ''' renumbering would change the element sequence.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public UrlWebService As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal idAzienda As String, ByVal UrlWebService As String)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
            Me.idAzienda = idAzienda
            Me.UrlWebService = UrlWebService
        End Sub
    End Class
    
    ''' <summary>
    ''' The Set and Get path requests do not share a shape. This one adds idUtente and
    ''' PathEseguibile at Orders 2 and 3, while the Get request below sends only the alias and the
    ''' password.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDocRemoteClient_SetPathRemoteClient", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDocRemoteClient_SetPathRemoteClientRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public idUtente As String
        
        ''' <summary>
        ''' PathEseguibile is a plain string. Nothing in this class checks that it is a valid path.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public PathEseguibile As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal idUtente As String, ByVal PathEseguibile As String)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
            Me.idUtente = idUtente
            Me.PathEseguibile = PathEseguibile
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDocRemoteClient_GetPathRemoteClient", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDocRemoteClient_GetPathRemoteClientRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Only the two members common to every contract are set, so this constructor is the
        ''' smallest form of the pattern used throughout.
        ''' </summary>
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDocRemoteClient_SetDataScadenzaSC", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDocRemoteClient_SetDataScadenzaSCRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public idUtente As String
        
        ''' <summary>
        ''' dataScadenza is a String rather than a Date. The text is sent exactly as the caller
        ''' formats it, and this class performs no date conversion or check.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public dataScadenza As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' idUtente and dataScadenza follow the alias and the password in Order 2 and 3, the same
        ''' positions idUtente and PathEseguibile hold in the Set path request.
        ''' </summary>
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal idUtente As String, ByVal dataScadenza As String)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
            Me.idUtente = idUtente
            Me.dataScadenza = dataScadenza
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDocRemoteClient_CheckOutDocumentiConservati", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDocRemoteClient_CheckOutDocumentiConservatiRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        ''' <summary>
        ''' elencoIdDocumento is a single String at Order 2, unlike the Long idDocumento of the
        ''' first contract. Whatever it holds is sent as one text element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public elencoIdDocumento As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Like the other constructors, this one only copies its arguments into the fields. Any
        ''' checks on the values happen wherever the service receives them, not here.
        ''' </summary>
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal elencoIdDocumento As String)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
            Me.elencoIdDocumento = elencoIdDocumento
        End Sub
    End Class
End Namespace
