' Defines the data shapes a client uses to exchange SOAP messages with a remote service. These
' include XML-serializable records for login credentials, per-type archive report rows and a
' conservation statistics summary, plus wrapped message contracts for an archive statistics query,
' sending an SMS and creating shared links. Each record class keeps its values in private backing
' fields and raises PropertyChanged from every setter through one protected helper, so anything
' bound to an instance sees each assignment. ReportPdASdC extends ReportPdVSdC with one more
' counter, and StatisticheConservazione carries arrays of both. The message classes are plain
' public fields whose Order values fix the element sequence on the wire, and no type here checks
' its input. Option Strict Off lets this file use late binding and implicit narrowing conversions
' without compile errors.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace CalriTec
    
    ''' <summary>
    ''' Credential record serialized as an XML type. Id and Username are written as text, while
    ''' Password travels as a byte array encoded in base64 rather than as a string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class WebServiceLogin
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stays 0 until Id is assigned, because Integer fields start at their default value.
        ''' </summary>
        Private idField As Integer
        
        Private usernameField As String
        
        ''' <summary>
        ''' The getter hands out this same array instance, so a caller that edits the returned bytes
        ''' changes the stored password without PropertyChanged being raised.
        ''' </summary>
        Private passwordField() As Byte
        
        ''' <summary>
        ''' The Order values 0 to 2 fix the element sequence Id, Username, Password. XmlSerializer
        ''' rejects a type where some serialized members have an Order and others do not, so any new
        ''' property here needs an explicit Order too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Id() As Integer
            Get
                Return Me.idField
            End Get
            Set
                ' The field is written before the event fires, so a handler that reads Id back
                ' sees the new value. There is no equality check, so assigning the current value
                ' still raises a notification.
                Me.idField = value
                Me.RaisePropertyChanged("Id")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Username() As String
            Get
                Return Me.usernameField
            End Get
            Set
                Me.usernameField = value
                Me.RaisePropertyChanged("Username")
            End Set
        End Property
        
        ''' <summary>
        ''' base64Binary makes the serializer emit the bytes as base64 text, for example the bytes
        ''' 1, 2, 3 become "AQID". Nothing leaves the element out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", Order:=2)>  _
        Public Property Password() As Byte()
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
                Me.RaisePropertyChanged("Password")
            End Set
        End Property
        
        ''' <summary>
        ''' Shared by all the setters of this class. Subscribers receive the property name as a
        ''' string and must match it exactly, e.g. "Password".
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that derived classes can raise the same event. In Visual Basic, RaiseEvent
        ''' does nothing when no handler is attached, so no null check is needed before it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One statistics row for a document type. XmlInclude registers ReportPdASdC with the
    ''' serializer, so a ReportPdASdC stored where a ReportPdVSdC is declared is written with an
    ''' xsi:type marker and read back as the derived class instead of failing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ReportPdASdC))>  _
    Public Class ReportPdVSdC
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Kept as a String, unlike IdAzienda, so any text identifier goes through unchanged.
        ''' </summary>
        Private idSetupField As String
        
        Private idAziendaField As Integer
        
        Private dataField As Date
        
        Private idTipologiaField As Long
        
        ''' <summary>
        ''' Nullable, so "no value" can be told apart from a real 0. The serialized form of Nothing
        ''' is set by the IsNullable flag on the property.
        ''' </summary>
        Private annoRiferimentoDocField As System.Nullable(Of Integer)
        
        Private tipologiaField As String
        
        ''' <summary>
        ''' The counters use Long, so their values can go beyond the Integer range (about 2.1
        ''' billion).
        ''' </summary>
        Private numPdVField As Long
        
        Private numDocField As Long
        
        Private numPagineField As Long
        
        Private numPagineContabiliField As System.Nullable(Of Long)
        
        Private pageSizeDocKBField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Decimal keeps the size exact through serialization, e.g. 1536.25 is not rounded the way
        ''' a floating-point type could be.
        ''' </summary>
        Private dimensioneKBField As Decimal
        
        Private documentiSensibiliField As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property IdSetup() As String
            Get
                Return Me.idSetupField
            End Get
            Set
                Me.idSetupField = value
                Me.RaisePropertyChanged("IdSetup")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property IdAzienda() As Integer
            Get
                Return Me.idAziendaField
            End Get
            Set
                Me.idAziendaField = value
                Me.RaisePropertyChanged("IdAzienda")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as an xs:dateTime. If it is never assigned, it holds Date.MinValue, which
        ''' goes out as 0001-01-01T00:00:00.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property Data() As Date
            Get
                Return Me.dataField
            End Get
            Set
                Me.dataField = value
                Me.RaisePropertyChanged("Data")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property IdTipologia() As Long
            Get
                Return Me.idTipologiaField
            End Get
            Set
                Me.idTipologiaField = value
                Me.RaisePropertyChanged("IdTipologia")
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable:=true makes Nothing go out as an element marked xsi:nil instead of being
        ''' dropped, and an incoming nil element reads back as Nothing rather than 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property AnnoRiferimentoDoc() As System.Nullable(Of Integer)
            Get
                Return Me.annoRiferimentoDocField
            End Get
            Set
                Me.annoRiferimentoDocField = value
                Me.RaisePropertyChanged("AnnoRiferimentoDoc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property Tipologia() As String
            Get
                Return Me.tipologiaField
            End Get
            Set
                Me.tipologiaField = value
                Me.RaisePropertyChanged("Tipologia")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property NumPdV() As Long
            Get
                Return Me.numPdVField
            End Get
            Set
                Me.numPdVField = value
                Me.RaisePropertyChanged("NumPdV")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property NumDoc() As Long
            Get
                Return Me.numDocField
            End Get
            Set
                Me.numDocField = value
                Me.RaisePropertyChanged("NumDoc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property NumPagine() As Long
            Get
                Return Me.numPagineField
            End Get
            Set
                Me.numPagineField = value
                Me.RaisePropertyChanged("NumPagine")
            End Set
        End Property
        
        ''' <summary>
        ''' Same nil handling as AnnoRiferimentoDoc, but over a Long.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
        Public Property NumPagineContabili() As System.Nullable(Of Long)
            Get
                Return Me.numPagineContabiliField
            End Get
            Set
                Me.numPagineContabiliField = value
                Me.RaisePropertyChanged("NumPagineContabili")
            End Set
        End Property
        
        ''' <summary>
        ''' Also written as xsi:nil when Nothing, so a missing page size is not read back as 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
        Public Property PageSizeDocKB() As System.Nullable(Of Integer)
            Get
                Return Me.pageSizeDocKBField
            End Get
            Set
                Me.pageSizeDocKBField = value
                Me.RaisePropertyChanged("PageSizeDocKB")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property DimensioneKB() As Decimal
            Get
                Return Me.dimensioneKBField
            End Get
            Set
                Me.dimensioneKBField = value
                Me.RaisePropertyChanged("DimensioneKB")
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean with no nullable form, so an unset instance always sends false.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property DocumentiSensibili() As Boolean
            Get
                Return Me.documentiSensibiliField
            End Get
            Set
                Me.documentiSensibiliField = value
                Me.RaisePropertyChanged("DocumentiSensibili")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises the single PropertyChanged event of this class. The ReportPdASdC setter relies on
        ''' it, so subscribers to a derived instance get its notifications through this same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Extends the row with one extra counter. It inherits all thirteen base properties, the event
    ''' and the helper, so it adds neither its own event nor its own helper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ReportPdASdC
        Inherits ReportPdVSdC
        
        Private numPdAField As Long
        
        ''' <summary>
        ''' Order:=0 is counted only within this class. XmlSerializer writes the inherited elements
        ''' (orders 0 to 12) first, so NumPdA comes out as the last element of the row.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property NumPdA() As Long
            Get
                Return Me.numPdAField
            End Get
            Set
                ' Calls the inherited protected helper, so handlers attached to the base event
                ' receive "NumPdA" like any other property name.
                Me.numPdAField = value
                Me.RaisePropertyChanged("NumPdA")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Summary for one company and customer: a purchased page count plus two lists of report rows,
    ''' one typed as the base row and one as the derived row.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class StatisticheConservazione
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private pagineAcquistateField As Long
        
        Private idAziendaField As Integer
        
        Private codiceClienteField As String
        
        ''' <summary>
        ''' Array setters store the reference they are given. Replacing the whole array raises
        ''' PropertyChanged, but changing an element or a row's property raises nothing on this
        ''' object.
        ''' </summary>
        Private statisticheReportPdVField() As ReportPdVSdC
        
        Private statisticheReportPdAField() As ReportPdASdC
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property PagineAcquistate() As Long
            Get
                Return Me.pagineAcquistateField
            End Get
            Set
                Me.pagineAcquistateField = value
                Me.RaisePropertyChanged("PagineAcquistate")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property IdAzienda() As Integer
            Get
                Return Me.idAziendaField
            End Get
            Set
                Me.idAziendaField = value
                Me.RaisePropertyChanged("IdAzienda")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property CodiceCliente() As String
            Get
                Return Me.codiceClienteField
            End Get
            Set
                Me.codiceClienteField = value
                Me.RaisePropertyChanged("CodiceCliente")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArray writes a wrapper element named after the property with one child per row. A
        ''' Nothing array leaves the wrapper out, while an empty array produces an empty wrapper
        ''' that reads back as a zero-length array. Thanks to XmlInclude, this list can also carry
        ''' ReportPdASdC rows.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=3)>  _
        Public Property StatisticheReportPdV() As ReportPdVSdC()
            Get
                Return Me.statisticheReportPdVField
            End Get
            Set
                Me.statisticheReportPdVField = value
                Me.RaisePropertyChanged("StatisticheReportPdV")
            End Set
        End Property
        
        ''' <summary>
        ''' Typed as the derived row, so each item here also carries NumPdA.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=4)>  _
        Public Property StatisticheReportPdA() As ReportPdASdC()
            Get
                Return Me.statisticheReportPdAField
            End Get
            Set
                Me.statisticheReportPdAField = value
                Me.RaisePropertyChanged("StatisticheReportPdA")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for the archive statistics operation. IsWrapped puts the six body members,
    ''' in Order 0 to 5, inside one element named by WrapperName. Public fields give no change
    ''' notification.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStatoDocumentiArchiviati_StatisticheArchivio", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetStatoDocumentiArchiviati_StatisticheArchivio
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public alias_utente As String
        
        ''' <summary>
        ''' Sent as base64 text, like the Password of WebServiceLogin.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public password() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public idAzienda As Integer
        
        ''' <summary>
        ''' mese, anno and annoRifDoc are nullable, with IsNullable set, so each can be sent as an
        ''' explicit nil element instead of a number.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public mese As System.Nullable(Of Integer)
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public anno As System.Nullable(Of Integer)
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public annoRifDoc As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' The parameterless constructor is required so that the serialization infrastructure can
        ''' create an empty message and then fill its fields.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies each argument into the field of the same name. Me. tells each field apart from
        ''' the parameter that shadows it. No value is checked, so Nothing or empty strings go out
        ''' as given.
        ''' </summary>
        Public Sub New(ByVal alias_utente As String, ByVal password() As Byte, ByVal idAzienda As Integer, ByVal mese As System.Nullable(Of Integer), ByVal anno As System.Nullable(Of Integer), ByVal annoRifDoc As System.Nullable(Of Integer))
            MyBase.New
            Me.alias_utente = alias_utente
            Me.password = password
            Me.idAzienda = idAzienda
            Me.mese = mese
            Me.anno = anno
            Me.annoRifDoc = annoRifDoc
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for the same operation. The class name ends in 1, but the wire element is the
    ''' WrapperName, ending in Response, and that element name is what gets matched on receipt.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStatoDocumentiArchiviati_StatisticheArchivioResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetStatoDocumentiArchiviati_StatisticheArchivio1
        
        ''' <summary>
        ''' The only body member. It holds the whole StatisticheArchivio result, or Nothing if the
        ''' reply element is missing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetStatoDocumentiArchiviati_StatisticheArchivioResult As StatisticheArchivio
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetStatoDocumentiArchiviati_StatisticheArchivioResult As StatisticheArchivio)
            MyBase.New
            Me.GetStatoDocumentiArchiviati_StatisticheArchivioResult = GetStatoDocumentiArchiviati_StatisticheArchivioResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for sending one SMS. The seven members are written in Order 0 to 6 inside
    ''' the InvioSMS wrapper element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InvioSMS", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class InvioSMSRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public username As String
        
        ''' <summary>
        ''' Binary password sent as base64, with a capitalized field name that becomes the element
        ''' name on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public mittente As String
        
        ''' <summary>
        ''' The recipient number is split into three strings. Because they are strings, values such
        ''' as "0039" keep their leading zeros, which a numeric type would drop.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public prefissoInternazionaleDestinatario As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public prefissoDestinatario As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public numeroDestinatario As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public testoSMS As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal username As String, ByVal Password() As Byte, ByVal mittente As String, ByVal prefissoInternazionaleDestinatario As String, ByVal prefissoDestinatario As String, ByVal numeroDestinatario As String, ByVal testoSMS As String)
            MyBase.New
            Me.username = username
            Me.Password = Password
            Me.mittente = mittente
            Me.prefissoInternazionaleDestinatario = prefissoInternazionaleDestinatario
            Me.prefissoDestinatario = prefissoDestinatario
            Me.numeroDestinatario = numeroDestinatario
            Me.testoSMS = testoSMS
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to the SMS request. Its only member is a string result returned as sent by the
    ''' service.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InvioSMSResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class InvioSMSResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public InvioSMSResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal InvioSMSResult As String)
            MyBase.New
            Me.InvioSMSResult = InvioSMSResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for creating one shared link. It has twenty-two members in Order 0 to 21, including
    ''' two credential pairs: Username/Password and usernameSMS/PasswordSMS, each password sent as
    ''' base64.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CreateSharedLink", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CreateSharedLinkRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public usernameSMS As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public PasswordSMS() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public urlSD As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public idDoc As String
        
        ''' <summary>
        ''' A String here, whereas the archive statistics request carries idAzienda as an Integer,
        ''' so callers must convert it between the two messages.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public idAzienda As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public idUtente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public Log As String
        
        ''' <summary>
        ''' The XML element takes the field name exactly as written, so renaming this field changes
        ''' the element the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public subjcetEmail As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        Public templateEmail As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        Public subjectSMS As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        Public templateSMS As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)>  _
        Public sicurezza As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=14)>  _
        Public prefissoInternazionaleCell As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=15)>  _
        Public prefissoCell As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=16)>  _
        Public numeroCell As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=17)>  _
        Public email As String
        
        ''' <summary>
        ''' Nothing is sent as an explicit nil element, while a set date goes out as xs:dateTime.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=18),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public dataScadenza As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Not nullable, so it is always sent, with the value 0 if the caller never sets it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=19)>  _
        Public numDownload As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=20)>  _
        Public loginSD As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=21)>  _
        Public idUtenteSD As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments are positional and many neighboring ones are Strings (templates, subjects,
        ''' phone parts), so swapping two of them compiles without error and sends the values in the
        ''' wrong elements.
        ''' </summary>
        Public Sub New(ByVal Username As String, ByVal Password() As Byte, ByVal usernameSMS As String, ByVal PasswordSMS() As Byte, ByVal urlSD As String, ByVal idDoc As String, ByVal idAzienda As String, ByVal idUtente As String, ByVal Log As String, ByVal subjcetEmail As String, ByVal templateEmail As String, ByVal subjectSMS As String, ByVal templateSMS As String, ByVal sicurezza As Boolean, ByVal prefissoInternazionaleCell As String, ByVal prefissoCell As String, ByVal numeroCell As String, ByVal email As String, ByVal dataScadenza As System.Nullable(Of Date), ByVal numDownload As Integer, ByVal loginSD As Boolean, ByVal idUtenteSD As String)
            MyBase.New
            Me.Username = Username
            Me.Password = Password
            Me.usernameSMS = usernameSMS
            Me.PasswordSMS = PasswordSMS
            Me.urlSD = urlSD
            Me.idDoc = idDoc
            Me.idAzienda = idAzienda
            Me.idUtente = idUtente
            Me.Log = Log
            Me.subjcetEmail = subjcetEmail
            Me.templateEmail = templateEmail
            Me.subjectSMS = subjectSMS
            Me.templateSMS = templateSMS
            Me.sicurezza = sicurezza
            Me.prefissoInternazionaleCell = prefissoInternazionaleCell
            Me.prefissoCell = prefissoCell
            Me.numeroCell = numeroCell
            Me.email = email
            Me.dataScadenza = dataScadenza
            Me.numDownload = numDownload
            Me.loginSD = loginSD
            Me.idUtenteSD = idUtenteSD
        End Sub
    End Class
    
    ''' <summary>
    ''' Variant of the shared-link request that takes lists of document ids and of user ids instead
    ''' of single ids, and one numCellDest string instead of three phone parts. It has seventeen
    ''' members in Order 0 to 16.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CreateSharedLinkInfo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CreateSharedLinkInfoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public urlSD As String
        
        ''' <summary>
        ''' An array of Long, unlike the single idDoc String of CreateSharedLinkRequest. Nothing and
        ''' an empty array are distinct values, and both are passed through unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public elencoIdDoc() As Long
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public idUtente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public idAzienda As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public Log As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public subjectEmail As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public templateEmail As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public templateSMS As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        Public sicurezza As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        Public numCellDest As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        Public email As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public dataScadenza As System.Nullable(Of Date)
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=14)>  _
        Public numDownload As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=15)>  _
        Public loginSD As Boolean
        
        ''' <summary>
        ''' User ids are Integers here, while idUtente in the same message is a String.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=16)>  _
        Public elencoIdUtenteSD() As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The array arguments are stored by reference, so changes the caller makes to elencoIdDoc
        ''' or elencoIdUtenteSD before sending also appear in this message.
        ''' </summary>
        Public Sub New(ByVal Username As String, ByVal Password() As Byte, ByVal urlSD As String, ByVal elencoIdDoc() As Long, ByVal idUtente As String, ByVal idAzienda As String, ByVal Log As String, ByVal subjectEmail As String, ByVal templateEmail As String, ByVal templateSMS As String, ByVal sicurezza As Boolean, ByVal numCellDest As String, ByVal email As String, ByVal dataScadenza As System.Nullable(Of Date), ByVal numDownload As Integer, ByVal loginSD As Boolean, ByVal elencoIdUtenteSD() As Integer)
            MyBase.New
            Me.Username = Username
            Me.Password = Password
            Me.urlSD = urlSD
            Me.elencoIdDoc = elencoIdDoc
            Me.idUtente = idUtente
            Me.idAzienda = idAzienda
            Me.Log = Log
            Me.subjectEmail = subjectEmail
            Me.templateEmail = templateEmail
            Me.templateSMS = templateSMS
            Me.sicurezza = sicurezza
            Me.numCellDest = numCellDest
            Me.email = email
            Me.dataScadenza = dataScadenza
            Me.numDownload = numDownload
            Me.loginSD = loginSD
            Me.elencoIdUtenteSD = elencoIdUtenteSD
        End Sub
    End Class
End Namespace
