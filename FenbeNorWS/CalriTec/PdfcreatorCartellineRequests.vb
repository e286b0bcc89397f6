' Defines the request messages for a SOAP service client, one class per operation. Each class's
' public fields become child elements of a wrapper element named after the operation, all in one
' shared namespace URI. A caller fills an instance, either through the field-setting constructor
' or through the empty one plus direct field assignment, and passes it to the channel, which
' writes the fields in their Order sequence. Every request begins with the same two elements: a
' user alias string and a password byte array sent as base64 text. These are followed by zero to
' two values specific to the operation. The classes hold no logic and share no state, and each
' instance is only the data for one call.
Option Strict On
Option Explicit On


Namespace CalriTec
    
    ''' <summary>
    ''' IsWrapped is true, so the fields are not placed directly in the SOAP body but nested inside
    ''' one element whose name is WrapperName. DebuggerStepThrough makes the debugger step over
    ''' these members, and EditorBrowsable Advanced can hide the class from code completion.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Pdfcreator_GetAziendeUtente", WrapperNamespace:="http://tempuri.org/",  _
     IsWrapped:=true)>  _
    Public Class Pdfcreator_GetAziendeUtenteRequest
        
        ''' <summary>
        ''' Order 0 puts this element first inside the wrapper. No Name is given, so the element
        ''' takes the field's own name, and the lower-case u in Alias_utente is what goes on the
        ''' wire. Renaming the field therefore changes the message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_utente As String
        
        ''' <summary>
        ''' The XmlElement DataType marks the bytes as xs:base64Binary, so the array is written as
        ''' base64 text. For example, the three bytes 1, 2, 3 travel as AQID.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        ''' <summary>
        ''' Leaves every field at its default, Nothing for both the string and the array, so callers
        ''' can assign fields one at a time. XmlSerializer also needs a public parameterless
        ''' constructor to create an instance.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns each argument to the field of the same name. The array is stored by reference,
        ''' not duplicated, so changing the caller's array before the call is sent changes the bytes
        ''' that get serialized.
        ''' </summary>
        Public Sub New(ByVal Alias_utente As String, ByVal Password() As Byte)
            MyBase.New
            Me.Alias_utente = Alias_utente
            Me.Password = Password
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends the two leading elements plus IdAzienda. The body is a wrapper named
    ''' Pdfcreator_GetTipologie holding Alias_utente, Password and IdAzienda, in that order.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Pdfcreator_GetTipologie", WrapperNamespace:="http://tempuri.org/",  _
     IsWrapped:=true)>  _
    Public Class Pdfcreator_GetTipologieRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        ''' <summary>
        ''' Order 2 makes this the third and last element, after the password.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public IdAzienda As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The argument order happens to match element orders 0, 1 and 2. The Order values, not
        ''' this constructor, decide the layout of the message.
        ''' </summary>
        Public Sub New(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal IdAzienda As String)
            MyBase.New
            Me.Alias_utente = Alias_utente
            Me.Password = Password
            Me.IdAzienda = IdAzienda
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries IdTipologia as its third element. Its fields match the next class exactly, so only
    ''' the wrapper name tells these two operations apart on the wire.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Pdfcreator_GetNumeroTipologie", WrapperNamespace:="http://tempuri.org/",  _
     IsWrapped:=true)>  _
    Public Class Pdfcreator_GetNumeroTipologieRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        ''' <summary>
        ''' A plain string with no DataType, so it is written as ordinary element text.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public IdTipologia As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Passing Nothing for IdTipologia leaves the field as Nothing, the same as not setting it
        ''' after the empty constructor.
        ''' </summary>
        Public Sub New(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal IdTipologia As String)
            MyBase.New
            Me.Alias_utente = Alias_utente
            Me.Password = Password
            Me.IdTipologia = IdTipologia
        End Sub
    End Class
    
    ''' <summary>
    ''' Same three fields as the previous request. The wrapper name Pdfcreator_GetIndiciTipologia is
    ''' what selects this operation.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Pdfcreator_GetIndiciTipologia", WrapperNamespace:="http://tempuri.org/",  _
     IsWrapped:=true)>  _
    Public Class Pdfcreator_GetIndiciTipologiaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        ''' <summary>
        ''' Shares its name and Order with the previous class's field, so both messages carry an
        ''' identical IdTipologia element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public IdTipologia As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the same three fields in the same way as the previous class's constructor.
        ''' </summary>
        Public Sub New(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal IdTipologia As String)
            MyBase.New
            Me.Alias_utente = Alias_utente
            Me.Password = Password
            Me.IdTipologia = IdTipologia
        End Sub
    End Class
    
    ''' <summary>
    ''' From here on the alias field is spelled Alias_Utente with a capital U, so these requests
    ''' send an element of that exact name, unlike the four classes above. XML element names are
    ''' case-sensitive.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Pdfcreator_GetCartellineRoot", WrapperNamespace:="http://tempuri.org/",  _
     IsWrapped:=true)>  _
    Public Class Pdfcreator_GetCartellineRootRequest
        
        ''' <summary>
        ''' Order 0, so this element comes first. The capital U is part of the element name that is
        ''' sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        ''' <summary>
        ''' Same base64 mapping as every other password field in this namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes only the two common values, since this request has no operation-specific element.
        ''' </summary>
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
        End Sub
    End Class
    
    ''' <summary>
    ''' Adds an Integer page value as the third element after the two common ones.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Pdfcreator_GetCartellineRootImpaginate", WrapperNamespace:="http://tempuri.org/",  _
     IsWrapped:=true)>  _
    Public Class Pdfcreator_GetCartellineRootImpaginateRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        ''' <summary>
        ''' PaginaAttuale is a value type. If an instance is built with the empty constructor and
        ''' this field is never set, it is still serialized, holding 0 rather than being left out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public PaginaAttuale As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Unlike the string fields, the page argument cannot be Nothing, so the message always
        ''' carries a number here.
        ''' </summary>
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal PaginaAttuale As Integer)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
            Me.PaginaAttuale = PaginaAttuale
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries padre as its third element. The wrapper name Pdfcreator_GetCartellineFiglie selects
    ''' the operation.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Pdfcreator_GetCartellineFiglie", WrapperNamespace:="http://tempuri.org/",  _
     IsWrapped:=true)>  _
    Public Class Pdfcreator_GetCartellineFiglieRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        ''' <summary>
        ''' A string at Order 2, written under the name padre exactly as spelled, lower case
        ''' included.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public padre As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores alias, password reference and padre, leaving nothing else to set.
        ''' </summary>
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal padre As String)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
            Me.padre = padre
        End Sub
    End Class
    
    ''' <summary>
    ''' Combines the previous request's padre element with the page Integer, giving four elements:
    ''' Alias_Utente, Password, padre at Order 2 and PaginaAttuale at Order 3.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Pdfcreator_GetCartellineFiglieImpaginate", WrapperNamespace:="http://tempuri.org/",  _
     IsWrapped:=true)>  _
    Public Class Pdfcreator_GetCartellineFiglieImpaginateRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public padre As String
        
        ''' <summary>
        ''' Order 3 makes the page value the last element. The Order values fix the element
        ''' sequence, so any added member needs its own Order value or the sequence shifts.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public PaginaAttuale As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The four arguments follow the element order. Both the string padre and the Integer page
        ''' are stored as given, with no range check on the page.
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
    ''' Third element is NomeCartella, a string. This is the unpaged form of the next request.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Pdfcreator_SearchCartelline", WrapperNamespace:="http://tempuri.org/",  _
     IsWrapped:=true)>  _
    Public Class Pdfcreator_SearchCartellineRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        ''' <summary>
        ''' Order 2, so NomeCartella follows the password and ends the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public NomeCartella As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the three fields directly. An empty NomeCartella string is sent as an empty
        ''' element, while Nothing leaves the field unset.
        ''' </summary>
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal NomeCartella As String)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
            Me.NomeCartella = NomeCartella
        End Sub
    End Class
    
    ''' <summary>
    ''' Same as the previous request plus the page Integer at Order 3. With PaginaAttuale set to 2,
    ''' the body is the wrapper Pdfcreator_SearchCartellineImpaginate containing Alias_Utente,
    ''' Password, NomeCartella and then PaginaAttuale with the text 2.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Pdfcreator_SearchCartellineImpaginate", WrapperNamespace:="http://tempuri.org/",  _
     IsWrapped:=true)>  _
    Public Class Pdfcreator_SearchCartellineImpaginateRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public NomeCartella As String
        
        ''' <summary>
        ''' Integer page value, sent after NomeCartella. A negative argument is stored and sent
        ''' unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public PaginaAttuale As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Mirrors the paged padre constructor above, with NomeCartella in the third position.
        ''' </summary>
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal NomeCartella As String, ByVal PaginaAttuale As Integer)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
            Me.NomeCartella = NomeCartella
            Me.PaginaAttuale = PaginaAttuale
        End Sub
    End Class
    
    ''' <summary>
    ''' Third element is idCartellina, with a lower-case i, sent under that exact name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Pdfcreator_GetCodiceCartellina", WrapperNamespace:="http://tempuri.org/",  _
     IsWrapped:=true)>  _
    Public Class Pdfcreator_GetCodiceCartellinaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        ''' <summary>
        ''' Order 2, so idCartellina is the last element of this request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public idCartellina As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the two common values plus the idCartellina string.
        ''' </summary>
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal idCartellina As String)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
            Me.idCartellina = idCartellina
        End Sub
    End Class
    
    ''' <summary>
    ''' The wrapper name begins PdfCreator_ with a capital C, unlike the Pdfcreator_ prefix on the
    ''' classes above, and it is sent exactly as written. With only the two common elements, the
    ''' body holds nothing but alias and password.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PdfCreator_GetListDocLock", WrapperNamespace:="http://tempuri.org/",  _
     IsWrapped:=true)>  _
    Public Class PdfCreator_GetListDocLockRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Like the other two-field constructors, sets alias and password only.
        ''' </summary>
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
        End Sub
    End Class
    
    ''' <summary>
    ''' Third element is Id_Documento, again under the PdfCreator_ wrapper prefix with a capital C.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PdfCreator_GetInfoDocument", WrapperNamespace:="http://tempuri.org/",  _
     IsWrapped:=true)>  _
    Public Class PdfCreator_GetInfoDocumentRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        ''' <summary>
        ''' A string at Order 2, written as Id_Documento with its underscore and capitals kept.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public Id_Documento As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the three arguments. The password array is shared with the caller, not copied.
        ''' </summary>
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal Id_Documento As String)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
            Me.Id_Documento = Id_Documento
        End Sub
    End Class
    
    ''' <summary>
    ''' Same field layout as the previous class. The wrapper name PdfCreator_GetCampiIndiceDoc alone
    ''' distinguishes the two requests.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PdfCreator_GetCampiIndiceDoc", WrapperNamespace:="http://tempuri.org/",  _
     IsWrapped:=true)>  _
    Public Class PdfCreator_GetCampiIndiceDocRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        ''' <summary>
        ''' Same name and Order as the previous class's document field, so both messages carry an
        ''' identical Id_Documento element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public Id_Documento As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets alias, password and Id_Documento, the same way as the previous class's constructor.
        ''' </summary>
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal Id_Documento As String)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
            Me.Id_Documento = Id_Documento
        End Sub
    End Class
End Namespace
