Namespace CalriTec

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Serializable()>  _
    Public Class ReportTipologia
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Value-typed fields such as this one hold 0 until assigned, so a missing element and an
        ''' explicit zero look the same to callers.
        ''' </summary>
        Private idTipologiaField As Integer

        Private descrizioneTipologiaField As String

        Private annoArchiviazioneField As Integer

        Private numeroDocumentiField As Long

        ''' <summary>
        ''' The four Nullable fields are Nothing until set; with IsNullable:=true on their
        ''' properties, Nothing is written as an empty element marked xsi:nil="true" instead of
        ''' being left out.
        ''' </summary>
        Private dimensioneKBField As System.Nullable(Of Long)

        Private paginePrenotateField As System.Nullable(Of Long)

        Private dataPrimaLetturaField As System.Nullable(Of Date)

        Private dataUltimaLetturaField As System.Nullable(Of Date)

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property IdTipologia() As Integer
            Get
                ' The Order values 0 to 7 on this class fix the sequence of child elements in the
                ' XML, so reordering or renumbering them changes the contract expected from the
                ' other side.
                Return Me.idTipologiaField
            End Get
            Set
                Me.idTipologiaField = value
                ' The name passed here must match the property name exactly, because listeners
                ' compare that string; renaming the property without renaming the string leaves
                ' listeners watching a name that is never raised.
                Me.RaisePropertyChanged("IdTipologia")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property DescrizioneTipologia() As String
            Get
                Return Me.descrizioneTipologiaField
            End Get
            Set
                Me.descrizioneTipologiaField = value
                Me.RaisePropertyChanged("DescrizioneTipologia")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property AnnoArchiviazione() As Integer
            Get
                Return Me.annoArchiviazioneField
            End Get
            Set
                Me.annoArchiviazioneField = value
                Me.RaisePropertyChanged("AnnoArchiviazione")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property NumeroDocumenti() As Long
            Get
                Return Me.numeroDocumentiField
            End Get
            Set
                Me.numeroDocumentiField = value
                ' Long is used for this count, so values above Integer.MaxValue (2,147,483,647)
                ' still fit.
                Me.RaisePropertyChanged("NumeroDocumenti")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property DimensioneKB() As System.Nullable(Of Long)
            Get
                Return Me.dimensioneKBField
            End Get
            Set
                Me.dimensioneKBField = value
                ' Raised after the field is assigned, so a handler that reads DimensioneKB sees
                ' the new value, including Nothing.
                Me.RaisePropertyChanged("DimensioneKB")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property PaginePrenotate() As System.Nullable(Of Long)
            Get
                Return Me.paginePrenotateField
            End Get
            Set
                Me.paginePrenotateField = value
                Me.RaisePropertyChanged("PaginePrenotate")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property DataPrimaLettura() As System.Nullable(Of Date)
            Get
                Return Me.dataPrimaLetturaField
            End Get
            Set
                Me.dataPrimaLetturaField = value
                ' An assignment of the same date still raises the event, because no setter here
                ' compares the old and new values.
                Me.RaisePropertyChanged("DataPrimaLettura")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property DataUltimaLettura() As System.Nullable(Of Date)
            Get
                Return Me.dataUltimaLetturaField
            End Get
            Set
                Me.dataUltimaLetturaField = value
                Me.RaisePropertyChanged("DataUltimaLettura")
            End Set
        End Property

        ''' <summary>
        ''' With no subscribers, RaiseEvent does nothing in Visual Basic, so setters are usable on
        ''' instances that are only being serialized.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Protected, so derived classes such as WSResponseControlloPreVersamento raise this
            ' same event from their own setters instead of declaring a second one.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WSResponseControlloPreVersamento)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Serializable()>  _
    Public Class WSResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Defaults to 0 when the element is absent, so 0 cannot be told apart from a response that
        ''' omitted the code.
        ''' </summary>
        Private responseCodeField As Integer

        Private responseStringField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property ResponseCode() As Integer
            Get
                Return Me.responseCodeField
            End Get
            Set
                Me.responseCodeField = value
                ' The Order values on WSResponse cover only its own two elements; the derived
                ' class numbers its array from 0 again.
                Me.RaisePropertyChanged("ResponseCode")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property ResponseString() As String
            Get
                Return Me.responseStringField
            End Get
            Set
                Me.responseStringField = value
                Me.RaisePropertyChanged("ResponseString")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Single raising point for this hierarchy; the derived class's Results setter routes
            ' through here.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Serializable()>  _
    Public Class WSResponseControlloPreVersamento
        Inherits WSResponse

        ''' <summary>
        ''' Holds the reference that was assigned, so changing an element of the array afterwards
        ''' raises no PropertyChanged; only replacing the whole array does.
        ''' </summary>
        Private resultsField() As Result

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property Results() As Result()
            Get
                ' XmlArrayAttribute writes the array as one wrapper element with a child per
                ' Result, rather than as repeated sibling elements.
                Return Me.resultsField
            End Get
            Set
                Me.resultsField = value
                ' Uses the protected method inherited from WSResponse, so subscribers to the base
                ' event also hear about Results.
                Me.RaisePropertyChanged("Results")
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Serializable()>  _
    Public Class Result
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Title is a single ResultItem, separate from the Items array, so a Result carries one
        ''' heading entry plus any number of detail entries.
        ''' </summary>
        Private titleField As ResultItem

        Private itemsField() As ResultItem

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Title() As ResultItem
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
                ' Title is element 0 and Items element 1 within each serialized Result.
                Me.RaisePropertyChanged("Title")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
        Public Property Items() As ResultItem()
            Get
                Return Me.itemsField
            End Get
            Set
                Me.itemsField = value
                ' Replacing the array raises Items; adding to or editing entries of the same array
                ' raises nothing.
                Me.RaisePropertyChanged("Items")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Serializable()>  _
    Public Class ResultItem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private propertyField As String

        Private valueField As String

        ''' <summary>
        ''' Holds a ResultItemType value, which serializes as the enumeration member name; it starts
        ''' at that type's default until set.
        ''' </summary>
        Private typeField As ResultItemType

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property [Property]() As String
            Get
                ' The property is declared as [Property] because Property is a Visual Basic
                ' keyword; the brackets are only syntax, so the XML element and the raised name
                ' are both plain Property.
                Return Me.propertyField
            End Get
            Set
                Me.propertyField = value
                Me.RaisePropertyChanged("Property")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                ' Inside this Set block, value is the implicit setter parameter and not the Value
                ' property itself, since Visual Basic names are case-insensitive; the assignment
                ' therefore stores the incoming string.
                Me.valueField = value
                Me.RaisePropertyChanged("Value")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property Type() As ResultItemType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
                ' Type is element 2, after Property and Value, within each serialized ResultItem.
                Me.RaisePropertyChanged("Type")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Every ResultItem, whether used as a Title or inside Items, raises its own event,
            ' separate from the containing Result's event.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(FullTextSearchResponse)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Serializable()>  _
    Public Class StandardResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The property below shares its name with its type ResultCode; inside this class the
        ''' unqualified name ResultCode refers to the property, so code here that needs the type may
        ''' have to qualify it.
        ''' </summary>
        Private resultCodeField As ResultCode

        Private resultMessageField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property ResultCode() As ResultCode
            Get
                Return Me.resultCodeField
            End Get
            Set
                Me.resultCodeField = value
                ' Raised after the code changes, so a handler can read ResultMessage next, though
                ' that message may still belong to the earlier result if it is set afterwards.
                Me.RaisePropertyChanged("ResultCode")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property ResultMessage() As String
            Get
                Return Me.resultMessageField
            End Get
            Set
                Me.resultMessageField = value
                Me.RaisePropertyChanged("ResultMessage")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' FullTextSearchResponse, named in this class's XmlInclude, raises its own property
            ' changes through this method.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Serializable()>  _
    Public Class FullTextSearchResponse
        Inherits StandardResponse

        ''' <summary>
        ''' The four arrays below are independent; nothing in this class keeps their lengths or
        ''' contents aligned with one another or with TotalDocumentsFound.
        ''' </summary>
        Private documentsField() As FullTextIndexedDocument

        Private facetsFieldsField() As FullTextFacetField

        Private indexesMappingsField() As FullTextIndexMapping

        Private highlightsField() As FullTextHighlight

        ''' <summary>
        ''' A Long, separate from Documents, so it can report more matches than the Documents array
        ''' holds; for example, 250 found with 20 returned.
        ''' </summary>
        Private totalDocumentsFoundField As Long

        Private queryTimeField As Integer

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property Documents() As FullTextIndexedDocument()
            Get
                ' Documents is element 0 of this derived type's own sequence, written after the
                ' base class's ResultCode and ResultMessage.
                Return Me.documentsField
            End Get
            Set
                Me.documentsField = value
                Me.RaisePropertyChanged("Documents")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
        Public Property FacetsFields() As FullTextFacetField()
            Get
                Return Me.facetsFieldsField
            End Get
            Set
                Me.facetsFieldsField = value
                Me.RaisePropertyChanged("FacetsFields")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=2)>  _
        Public Property IndexesMappings() As FullTextIndexMapping()
            Get
                Return Me.indexesMappingsField
            End Get
            Set
                Me.indexesMappingsField = value
                ' Stores the assigned array reference as is; the IndexesMappings event fires once
                ' per assignment, not per element.
                Me.RaisePropertyChanged("IndexesMappings")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=3)>  _
        Public Property Highlights() As FullTextHighlight()
            Get
                Return Me.highlightsField
            End Get
            Set
                Me.highlightsField = value
                ' Highlights shares the same event and raising method as the base
                ' StandardResponse.
                Me.RaisePropertyChanged("Highlights")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property TotalDocumentsFound() As Long
            Get
                Return Me.totalDocumentsFoundField
            End Get
            Set
                Me.totalDocumentsFoundField = value
                ' Assigning TotalDocumentsFound does not touch Documents, so listeners for either
                ' property see only their own change.
                Me.RaisePropertyChanged("TotalDocumentsFound")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property QueryTime() As Integer
            Get
                Return Me.queryTimeField
            End Get
            Set
                Me.queryTimeField = value
                ' QueryTime is an Integer written as element 5 and is the last element of the
                ' serialized response; it holds whatever number it is given, with no unit or range
                ' check here.
                Me.RaisePropertyChanged("QueryTime")
            End Set
        End Property
    End Class
End Namespace
