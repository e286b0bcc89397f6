' Holds the request message contracts for a SOAP service whose operations are named
' SolutionScan_*, one class per operation. Each class is a flat set of public fields that the
' service model serializes as the children of a wrapper element named after the operation, all in
' the same XML namespace. The children appear in ascending Order. Every request starts with a user
' alias at Order 0 and a password byte array at Order 1, then adds the values that operation
' needs. A caller fills an instance through the full constructor, or through the parameterless one
' followed by field assignments, and passes it to the matching operation; the classes hold no
' logic and share no state.
Option Strict On
Option Explicit On


Namespace CalriTec
    
    ''' <summary>
    ''' With IsWrapped true, the three body members are written inside one wrapper element whose
    ''' name is WrapperName. The receiving side therefore has to see exactly this element name and
    ''' namespace. DebuggerStepThrough makes the debugger step over these members. EditorBrowsable
    ''' Advanced hides the class from default IntelliSense lists, not from code.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetInfoRinominaFile_Lookup", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetInfoRinominaFile_LookupRequest
        
        ''' <summary>
        ''' No Name is given, so the XML element takes the field's own name, with its exact casing.
        ''' Order 0 puts it first inside the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Alias_utente As String
        
        ''' <summary>
        ''' DataType base64Binary makes the XmlSerializer write the bytes as one base64 text element
        ''' rather than as a sequence of items. For example, the three bytes 1, 2, 3 become the text
        ''' AQID. The order is by Order value, not by where the field sits in the class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public Id_Tipologia As String
        
        ''' <summary>
        ''' The serializer needs a parameterless constructor to build an instance before it fills
        ''' the fields. Instances made this way hold Nothing in every field until they are assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters follow the same sequence as the Order values, so positional calls line up
        ''' with the wire layout. The Password array is stored by reference and not copied, so
        ''' changes the caller makes to it before sending show up in the message.
        ''' </summary>
        Public Sub New(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal Id_Tipologia As String)
            MyBase.New
            Me.Alias_utente = Alias_utente
            Me.Password = Password
            Me.Id_Tipologia = Id_Tipologia
        End Sub
    End Class
    
    ''' <summary>
    ''' Has the same three members, orders and element names as the previous request. Only the
    ''' wrapper name differs, and that name alone selects the operation on the service side.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetInfoEspressioneCartellina", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetInfoEspressioneCartellinaRequest
        
        ''' <summary>
        ''' Order 0 as in every request of this file. The lowercase u in the name is part of the
        ''' element name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Alias_utente As String
        
        ''' <summary>
        ''' Serialized as base64 text in the same way as the other password members.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public Id_Tipologia As String
        
        ''' <summary>
        ''' Leaves all three fields as Nothing until the caller assigns them.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the three arguments into the fields. The password array reference is shared with
        ''' the caller.
        ''' </summary>
        Public Sub New(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal Id_Tipologia As String)
            MyBase.New
            Me.Alias_utente = Alias_utente
            Me.Password = Password
            Me.Id_Tipologia = Id_Tipologia
        End Sub
    End Class
    
    ''' <summary>
    ''' Again the alias, password and Id_Tipologia triple. It differs from the two classes above
    ''' only in WrapperName.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetIndici", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetIndiciRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Alias_utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public Id_Tipologia As String
        
        ''' <summary>
        ''' Parameterless form used when the message is deserialized or built field by field.
        ''' </summary>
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
    ''' Extends the alias, password and Id_Tipologia layout with a fourth body member. That member
    ''' sits last at Order 3, so the first three elements keep the same positions as in the plain
    ''' SolutionScan_GetIndici request.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetIndiciLocale", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetIndiciLocaleRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Alias_utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public Id_Tipologia As String
        
        ''' <summary>
        ''' A Boolean is a value type, so with the parameterless constructor it is still sent, as
        ''' False, even if never assigned. It is never omitted the way an unset reference field
        ''' might be.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public elenco As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The fourth parameter maps to Order 3. Swapping its position would not change the wire
        ''' order, which comes only from the attributes.
        ''' </summary>
        Public Sub New(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal Id_Tipologia As String, ByVal elenco As Boolean)
            MyBase.New
            Me.Alias_utente = Alias_utente
            Me.Password = Password
            Me.Id_Tipologia = Id_Tipologia
            Me.elenco = elenco
        End Sub
    End Class
    
    ''' <summary>
    ''' Keeps the shared alias and password, but the third member identifies a field definition
    ''' rather than Id_Tipologia. A caller holding only a tipologia id cannot fill this request.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetIndiciCampo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetIndiciCampoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Alias_utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        ''' <summary>
        ''' Element name Id_DefinizioneCampo at Order 2, in the same slot that other requests use
        ''' for Id_Tipologia.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public Id_DefinizioneCampo As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal Id_DefinizioneCampo As String)
            MyBase.New
            Me.Alias_utente = Alias_utente
            Me.Password = Password
            Me.Id_DefinizioneCampo = Id_DefinizioneCampo
        End Sub
    End Class
    
    ''' <summary>
    ''' The largest request here, with five body members. NomeCampo and Testo come before
    ''' Id_Tipologia, so Id_Tipologia is at Order 4 here instead of Order 2 as elsewhere.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_AddIndiceCampo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_AddIndiceCampoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Alias_utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public NomeCampo As String
        
        ''' <summary>
        ''' Order 3 places Testo between NomeCampo and Id_Tipologia in the serialized body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public Testo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public Id_Tipologia As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order matches Order 0 to 4 one for one. With three string parameters in a row,
        ''' passing arguments by name avoids silently swapping NomeCampo, Testo and Id_Tipologia.
        ''' </summary>
        Public Sub New(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal NomeCampo As String, ByVal Testo As String, ByVal Id_Tipologia As String)
            MyBase.New
            Me.Alias_utente = Alias_utente
            Me.Password = Password
            Me.NomeCampo = NomeCampo
            Me.Testo = Testo
            Me.Id_Tipologia = Id_Tipologia
        End Sub
    End Class
    
    ''' <summary>
    ''' Shares NomeCampo at Order 2 with the AddIndiceCampo request but has no Testo. This moves
    ''' Id_Tipologia up to Order 3.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetIdDefinizioneCampo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetIdDefinizioneCampoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Alias_utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public NomeCampo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public Id_Tipologia As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the four fields in Order sequence. The array argument is kept by reference.
        ''' </summary>
        Public Sub New(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal NomeCampo As String, ByVal Id_Tipologia As String)
            MyBase.New
            Me.Alias_utente = Alias_utente
            Me.Password = Password
            Me.NomeCampo = NomeCampo
            Me.Id_Tipologia = Id_Tipologia
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries only the two common members. The alias field here is spelled Alias_Utente with a
    ''' capital U, and since element names are case sensitive, it serializes under a different
    ''' element name than the Alias_utente fields of most other requests.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_CheckUtente", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_CheckUtenteRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the two credential fields. The casing of the parameter matches the field it
        ''' assigns.
        ''' </summary>
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries the same two members as CheckUtente, but with the lowercase Alias_utente spelling,
    ''' so the two bodies differ in their first element name as well as in their wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetAziendeUtente", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetAziendeUtenteRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Alias_utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both fields are assigned directly. A Nothing password is stored as is.
        ''' </summary>
        Public Sub New(ByVal Alias_utente As String, ByVal Password() As Byte)
            MyBase.New
            Me.Alias_utente = Alias_utente
            Me.Password = Password
        End Sub
    End Class
    
    ''' <summary>
    ''' Adds IdAzienda at Order 2 after the credentials.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetTipologie", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetTipologieRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Alias_utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public IdAzienda As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal IdAzienda As String)
            MyBase.New
            Me.Alias_utente = Alias_utente
            Me.Password = Password
            Me.IdAzienda = IdAzienda
        End Sub
    End Class
    
    ''' <summary>
    ''' Uses IdTipologia without the underscore. It is serialized under that exact name, distinct
    ''' from the Id_Tipologia element that several other requests send.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetNumeroTipologie", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetNumeroTipologieRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Alias_utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public IdTipologia As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds the request in one call, with the three parameters matching Orders 0 to 2.
        ''' </summary>
        Public Sub New(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal IdTipologia As String)
            MyBase.New
            Me.Alias_utente = Alias_utente
            Me.Password = Password
            Me.IdTipologia = IdTipologia
        End Sub
    End Class
    
    ''' <summary>
    ''' Same field set and spelling as the GetNumeroTipologie request. Only the wrapper name tells
    ''' the two operations apart.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetIndiciTipologia", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetIndiciTipologiaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Alias_utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public IdTipologia As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal IdTipologia As String)
            MyBase.New
            Me.Alias_utente = Alias_utente
            Me.Password = Password
            Me.IdTipologia = IdTipologia
        End Sub
    End Class
    
    ''' <summary>
    ''' Credentials only, using the capital U Alias_Utente spelling shared with CheckUtente and the
    ''' paged variant below.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetCartellineRoot", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetCartellineRootRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
        End Sub
    End Class
    
    ''' <summary>
    ''' The paged counterpart of GetCartellineRoot. It keeps the same first two members and appends
    ''' PaginaAttuale at Order 2.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetCartellineRootImpaginate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetCartellineRootImpaginateRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        ''' <summary>
        ''' An Integer value type, so an instance built with the parameterless constructor sends 0
        ''' unless the caller sets it. The code here puts no range check on it; negative values are
        ''' serialized as given.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public PaginaAttuale As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills all three members. The third argument lands at Order 2, after the credentials.
        ''' </summary>
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal PaginaAttuale As Integer)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
            Me.PaginaAttuale = PaginaAttuale
        End Sub
    End Class
End Namespace
