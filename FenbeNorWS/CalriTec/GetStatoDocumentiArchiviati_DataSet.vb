Option Strict On
Option Explicit On


Namespace CalriTec
    
    ''' <summary>
    ''' Wrapped message contract: the body is one element with this wrapper name and namespace, and
    ''' each field's Order fixes its position inside that element. Renaming, reordering or changing
    ''' a namespace alters the XML, so the service must expect the same shape.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStatoDocumentiArchiviati_DataSet", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetStatoDocumentiArchiviati_DataSet
        
        '''<summary>
        '''Parametro originale Alias_utente di tipo string
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_utente As String
        
        '''<summary>
        '''Parametro originale Password di tipo string
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        '''<summary>
        '''Parametro originale idAzienda di tipo int
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public idAzienda As Integer
        
        '''<summary>
        '''Parametro originale mese di tipo int
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public mese As Integer
        
        '''<summary>
        '''Parametro originale anno di tipo int
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public anno As Integer
        
        '''<summary>
        '''Parametro originale checkMantenimento di tipo boolean
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public checkMantenimento As Boolean
        
        '''<summary>
        '''Parametro originale mostraAvvisi di tipo boolean
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public mostraAvvisi As Boolean
        
        ''' <summary>
        ''' Leaves every field at its default: Nothing for Alias_utente and Password, 0 for the
        ''' integers, False for both flags.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' No checks are made, so any mese or anno value is sent as given. Password keeps a
        ''' reference to the caller's array, so later changes to that array show up in this message.
        ''' </summary>
        Public Sub New(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal idAzienda As Integer, ByVal mese As Integer, ByVal anno As Integer, ByVal checkMantenimento As Boolean, ByVal mostraAvvisi As Boolean)
            MyBase.New
            Me.Alias_utente = Alias_utente
            Me.Password = Password
            Me.idAzienda = idAzienda
            Me.mese = mese
            Me.anno = anno
            Me.checkMantenimento = checkMantenimento
            Me.mostraAvvisi = mostraAvvisi
        End Sub
    End Class
    
End Namespace
