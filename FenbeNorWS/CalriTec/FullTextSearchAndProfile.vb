' Defines XML-serializable data classes for a search and profile exchange: full-text search
' criteria with paging values, an expression tree of filters, facet groups with their values, a
' user profile response, and a request to sign a set of documents. Each class keeps one private
' backing field per property. Every setter stores the value and then calls RaisePropertyChanged,
' which fires PropertyChanged with that property's name so bound views can refresh. The search
' types nest: FullTextSearchCriteria holds a FullTextExpressionTree, whose FacetTree holds
' FacetKeyValuePair entries, and each entry carries an array of FullTextFacetValue items.
' XmlSerializer reads and writes all of them through the public properties, in the sequence fixed
' by each Order value, under the XML namespace set on every type.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace CalriTec
    
    ''' <summary>
    ''' Holds one selectable value inside a facet: its text, a description, a Count and a Selected
    ''' flag, serialized as elements in Order 0 to 3. For example, a value with Count 12 and
    ''' Selected True is written as Value, Description, Count, Selected in that sequence. If Value
    ''' and Description are Nothing, XmlSerializer leaves them out, but Count and Selected are value
    ''' types, so they are always written and default to 0 and False.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class FullTextFacetValue
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store that is meant to be reached only through Value; assigning the field
        ''' directly from inside the class skips the change notification.
        ''' </summary>
        Private valueField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Integer that starts at 0, so a freshly created instance serializes a Count of 0 rather
        ''' than omitting the element.
        ''' </summary>
        Private countField As Integer
        
        ''' <summary>
        ''' Boolean, so both True and False appear in the XML; a reader cannot tell a deliberate
        ''' False from one that was never set.
        ''' </summary>
        Private selectedField As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                ' The field is stored before the event is raised, so a handler that reads Value
                ' inside PropertyChanged sees the new value. The event fires on every assignment,
                ' even when the value is unchanged.
                Me.valueField = value
                ' The literal must match the property name exactly, because listeners compare it
                ' by name; if the property is renamed and this string is not, bound views stop
                ' refreshing without any error.
                Me.RaisePropertyChanged("Value")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("Description")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property Count() As Integer
            Get
                Return Me.countField
            End Get
            Set
                Me.countField = value
                ' Same store-then-notify sequence as Value, so handlers observing Count read the
                ' updated number.
                Me.RaisePropertyChanged("Count")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property Selected() As Boolean
            Get
                Return Me.selectedField
            End Get
            Set
                Me.selectedField = value
                Me.RaisePropertyChanged("Selected")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised only by RaisePropertyChanged; handlers run synchronously on the thread that made
        ''' the assignment, before the setter returns.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that a derived class can signal changes to its own properties through the
        ''' same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters can be called on
            ' instances that nobody observes.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class FacetKeyValuePair
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Groups facet values under one Key; these pairs are the entries listed in
        ''' FullTextFacetTree.Facets. Key is serialized first and the array second.
        ''' </summary>
        Private keyField As String
        
        ''' <summary>
        ''' Serialized through XmlArray as a wrapper element named Value, with one
        ''' FullTextFacetValue child per entry. A Nothing array writes no wrapper at all, while an
        ''' empty array writes an empty wrapper.
        ''' </summary>
        Private valueField() As FullTextFacetValue
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Key() As String
            Get
                Return Me.keyField
            End Get
            Set
                Me.keyField = value
                Me.RaisePropertyChanged("Key")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
        Public Property Value() As FullTextFacetValue()
            Get
                ' Returns the stored array itself, so changing an element in place alters this
                ' instance without raising PropertyChanged; only assigning a whole new array
                ' notifies listeners.
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
                ' Fires for the array reference only; changes to Count or Selected on the
                ' contained values are reported by each FullTextFacetValue's own event.
                Me.RaisePropertyChanged("Value")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class FullTextFacetTree
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the facet groups of a search. For example, two groups of three values each
        ''' serialize as a Facets wrapper containing two FacetKeyValuePair elements, and each of
        ''' those has its own Value wrapper with three FullTextFacetValue children.
        ''' </summary>
        Private facetsField() As FacetKeyValuePair
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property Facets() As FacetKeyValuePair()
            Get
                ' Because XmlArrayItem sets IsNullable to False, a Nothing entry inside the array
                ' is left out of the XML instead of being written as a nil element, so a round
                ' trip can return fewer items than were sent.
                Return Me.facetsField
            End Get
            Set
                ' Replacing the array raises Facets once; the previous array is no longer
                ' referenced by this instance.
                Me.facetsField = value
                Me.RaisePropertyChanged("Facets")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class FullTextExpressionTree
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Carries the filters of a full-text query together with a count of documents found.
        ''' XmlSerializer writes its 18 properties in Order 0 to 17. A new property needs its own
        ''' Order value, because once any member of a type sets Order, every serialized member must
        ''' set one.
        ''' </summary>
        Private searchOnField As SearchOn
        
        Private userSearchField As String
        
        Private lookForSimilarWordsField As Boolean
        
        ''' <summary>
        ''' Nullable, so the operator can be absent. Because IsNullable is True, an unset value is
        ''' still written, as an element flagged xsi:nil, and it reads back as Nothing.
        ''' </summary>
        Private booleanOperatorField As System.Nullable(Of BooleanOperator)
        
        ''' <summary>
        ''' Together with the right-hand flag, this is a plain Boolean that is always serialized and
        ''' defaults to False; the two flags are independent and can both be True.
        ''' </summary>
        Private addWildcardOnLeftField As Boolean
        
        Private addWildcardOnRightField As Boolean
        
        ''' <summary>
        ''' DateFrom and DateTo are independent Nullable values, each written as nil when unset.
        ''' Nothing in this class checks that DateFrom comes before DateTo.
        ''' </summary>
        Private dateFromField As System.Nullable(Of Date)
        
        Private dateToField As System.Nullable(Of Date)
        
        Private notesField As String
        
        ''' <summary>
        ''' Reference to a separate FullTextFacetTree. Because this member does not set IsNullable,
        ''' a Nothing tree omits the FacetTree element entirely rather than writing a nil marker.
        ''' </summary>
        Private facetTreeField As FullTextFacetTree
        
        ''' <summary>
        ''' CompanyId, TypologyId and FolderId all follow the same nullable pattern: when unset they
        ''' are serialized as nil elements and deserialized back to Nothing.
        ''' </summary>
        Private companyIdField As System.Nullable(Of Integer)
        
        Private typologyIdField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Nullable Guid; when set, it is serialized in the standard hyphenated Guid text form.
        ''' </summary>
        Private folderIdField As System.Nullable(Of System.Guid)
        
        ''' <summary>
        ''' Plain String without IsNullable, so Nothing omits the element, while an empty string
        ''' writes an empty element; the two cases are distinct on the wire.
        ''' </summary>
        Private filenameField As String
        
        ''' <summary>
        ''' Stored as Nullable Short, so any year assigned must fit the Short range, whose upper
        ''' limit is 32767.
        ''' </summary>
        Private yearField As System.Nullable(Of Short)
        
        ''' <summary>
        ''' Array whose Nothing entries are skipped on write, the same as Facets, because
        ''' XmlArrayItem sets IsNullable to False.
        ''' </summary>
        Private indexesFiltersField() As StringKeyValuePair
        
        Private folderIndexesFilterField As String
        
        ''' <summary>
        ''' Long that is not nullable, so it is written on every serialization and stays 0 until
        ''' assigned; a reader cannot tell 0 found from not yet counted.
        ''' </summary>
        Private totalDocumentsFoundField As Long
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property SearchOn() As SearchOn
            Get
                Return Me.searchOnField
            End Get
            Set
                Me.searchOnField = value
                ' Raises SearchOn after storing it, the same as every other setter in this class;
                ' subscribers receive one event per assignment.
                Me.RaisePropertyChanged("SearchOn")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property UserSearch() As String
            Get
                Return Me.userSearchField
            End Get
            Set
                Me.userSearchField = value
                Me.RaisePropertyChanged("UserSearch")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property LookForSimilarWords() As Boolean
            Get
                Return Me.lookForSimilarWordsField
            End Get
            Set
                Me.lookForSimilarWordsField = value
                Me.RaisePropertyChanged("LookForSimilarWords")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property BooleanOperator() As System.Nullable(Of BooleanOperator)
            Get
                Return Me.booleanOperatorField
            End Get
            Set
                Me.booleanOperatorField = value
                ' The event fires both when a value is set and when the property is cleared back
                ' to Nothing.
                Me.RaisePropertyChanged("BooleanOperator")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property AddWildcardOnLeft() As Boolean
            Get
                Return Me.addWildcardOnLeftField
            End Get
            Set
                Me.addWildcardOnLeftField = value
                Me.RaisePropertyChanged("AddWildcardOnLeft")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property AddWildcardOnRight() As Boolean
            Get
                Return Me.addWildcardOnRightField
            End Get
            Set
                Me.addWildcardOnRightField = value
                Me.RaisePropertyChanged("AddWildcardOnRight")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property DateFrom() As System.Nullable(Of Date)
            Get
                Return Me.dateFromField
            End Get
            Set
                Me.dateFromField = value
                Me.RaisePropertyChanged("DateFrom")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property DateTo() As System.Nullable(Of Date)
            Get
                Return Me.dateToField
            End Get
            Set
                Me.dateToField = value
                Me.RaisePropertyChanged("DateTo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property Notes() As String
            Get
                Return Me.notesField
            End Get
            Set
                Me.notesField = value
                Me.RaisePropertyChanged("Notes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property FacetTree() As FullTextFacetTree
            Get
                Return Me.facetTreeField
            End Get
            Set
                Me.facetTreeField = value
                ' Notifies only when the tree reference is replaced; edits made inside the tree
                ' raise events on the FullTextFacetTree instead of here.
                Me.RaisePropertyChanged("FacetTree")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
        Public Property CompanyId() As System.Nullable(Of Integer)
            Get
                Return Me.companyIdField
            End Get
            Set
                Me.companyIdField = value
                Me.RaisePropertyChanged("CompanyId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
        Public Property TypologyId() As System.Nullable(Of Integer)
            Get
                Return Me.typologyIdField
            End Get
            Set
                Me.typologyIdField = value
                Me.RaisePropertyChanged("TypologyId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
        Public Property FolderId() As System.Nullable(Of System.Guid)
            Get
                Return Me.folderIdField
            End Get
            Set
                Me.folderIdField = value
                Me.RaisePropertyChanged("FolderId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property Filename() As String
            Get
                Return Me.filenameField
            End Get
            Set
                Me.filenameField = value
                Me.RaisePropertyChanged("Filename")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
        Public Property Year() As System.Nullable(Of Short)
            Get
                Return Me.yearField
            End Get
            Set
                Me.yearField = value
                ' The setter only stores and notifies; it performs no range or calendar check on
                ' the year.
                Me.RaisePropertyChanged("Year")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=15),  _
         System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property IndexesFilters() As StringKeyValuePair()
            Get
                Return Me.indexesFiltersField
            End Get
            Set
                Me.indexesFiltersField = value
                ' As with the other array properties, only replacing the whole array reaches
                ' listeners; changes to its entries do not.
                Me.RaisePropertyChanged("IndexesFilters")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
        Public Property FolderIndexesFilter() As String
            Get
                Return Me.folderIndexesFilterField
            End Get
            Set
                Me.folderIndexesFilterField = value
                Me.RaisePropertyChanged("FolderIndexesFilter")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
        Public Property TotalDocumentsFound() As Long
            Get
                Return Me.totalDocumentsFoundField
            End Get
            Set
                Me.totalDocumentsFoundField = value
                ' Each assignment raises the event, so updating the count repeatedly produces one
                ' notification per update.
                Me.RaisePropertyChanged("TotalDocumentsFound")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Uses the same notification path as the other classes; the event arguments carry only
            ' the property name, not the old or new value.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class FullTextSearchCriteria
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Pairs the expression tree with two Integer values, FirstRow and PageSize, serialized in
        ''' that order. Both Integers default to 0 and are always written; nothing in this class
        ''' rejects negative values or a PageSize of 0.
        ''' </summary>
        Private expressionTreeField As FullTextExpressionTree
        
        Private firstRowField As Integer
        
        Private pageSizeField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property ExpressionTree() As FullTextExpressionTree
            Get
                ' When ExpressionTree is Nothing the element is omitted, because no IsNullable is
                ' set, so a criteria object can serialize with only its two Integers.
                Return Me.expressionTreeField
            End Get
            Set
                Me.expressionTreeField = value
                Me.RaisePropertyChanged("ExpressionTree")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property FirstRow() As Integer
            Get
                Return Me.firstRowField
            End Get
            Set
                ' Stored as given; any relationship between FirstRow and PageSize is left to
                ' whoever consumes these values.
                Me.firstRowField = value
                Me.RaisePropertyChanged("FirstRow")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property PageSize() As Integer
            Get
                Return Me.pageSizeField
            End Get
            Set
                Me.pageSizeField = value
                Me.RaisePropertyChanged("PageSize")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class UserProfileResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Carries user profile fields plus ErrorResponse as the first element, 21 properties in
        ''' Order 0 to 20. Most members are Strings, which are omitted from the XML when Nothing.
        ''' </summary>
        Private errorResponseField As String
        
        Private nomeField As String
        
        Private cognomeField As String
        
        Private cellField As String
        
        Private codiceFiscaleField As String
        
        Private cultureField As String
        
        ''' <summary>
        ''' DataCreazione and DataModifica are plain Date values. They are always serialized and
        ''' hold Date's default value, the earliest representable date, until they are assigned.
        ''' </summary>
        Private dataCreazioneField As Date
        
        Private dataModificaField As Date
        
        ''' <summary>
        ''' Unlike the two plain dates above, DataScadenza and DataRichiestaResetPassword are
        ''' Nullable with IsNullable True, so an unset date is written as nil and reads back as
        ''' Nothing rather than as a default date.
        ''' </summary>
        Private dataScadenzaField As System.Nullable(Of Date)
        
        Private dataRichiestaResetPasswordField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Disponibile and Invio are Booleans, so both are always written and default to False.
        ''' </summary>
        Private disponibileField As Boolean
        
        Private emailField As String
        
        Private emailPECField As String
        
        Private firmaEmailField As String
        
        Private invioField As Boolean
        
        Private mansioneField As String
        
        Private pageDefaultField As String
        
        Private partitaIvaField As String
        
        Private partitaIva_PaeseField As String
        
        Private ruoloField As String
        
        Private telefonoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property ErrorResponse() As String
            Get
                Return Me.errorResponseField
            End Get
            Set
                Me.errorResponseField = value
                ' Notifies under the name ErrorResponse, using the same store-then-raise sequence
                ' as every other setter in the class.
                Me.RaisePropertyChanged("ErrorResponse")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                Me.nomeField = value
                Me.RaisePropertyChanged("Nome")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property Cognome() As String
            Get
                Return Me.cognomeField
            End Get
            Set
                Me.cognomeField = value
                Me.RaisePropertyChanged("Cognome")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property Cell() As String
            Get
                Return Me.cellField
            End Get
            Set
                Me.cellField = value
                Me.RaisePropertyChanged("Cell")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property CodiceFiscale() As String
            Get
                Return Me.codiceFiscaleField
            End Get
            Set
                Me.codiceFiscaleField = value
                Me.RaisePropertyChanged("CodiceFiscale")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property Culture() As String
            Get
                Return Me.cultureField
            End Get
            Set
                Me.cultureField = value
                Me.RaisePropertyChanged("Culture")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property DataCreazione() As Date
            Get
                Return Me.dataCreazioneField
            End Get
            Set
                Me.dataCreazioneField = value
                ' Notifies even when the same date is assigned again, since the setter does no
                ' comparison.
                Me.RaisePropertyChanged("DataCreazione")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property DataModifica() As Date
            Get
                Return Me.dataModificaField
            End Get
            Set
                Me.dataModificaField = value
                Me.RaisePropertyChanged("DataModifica")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property DataScadenza() As System.Nullable(Of Date)
            Get
                Return Me.dataScadenzaField
            End Get
            Set
                Me.dataScadenzaField = value
                Me.RaisePropertyChanged("DataScadenza")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
        Public Property DataRichiestaResetPassword() As System.Nullable(Of Date)
            Get
                Return Me.dataRichiestaResetPasswordField
            End Get
            Set
                Me.dataRichiestaResetPasswordField = value
                Me.RaisePropertyChanged("DataRichiestaResetPassword")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property Disponibile() As Boolean
            Get
                Return Me.disponibileField
            End Get
            Set
                Me.disponibileField = value
                Me.RaisePropertyChanged("Disponibile")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property Email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
                Me.RaisePropertyChanged("Email")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property EmailPEC() As String
            Get
                Return Me.emailPECField
            End Get
            Set
                Me.emailPECField = value
                Me.RaisePropertyChanged("EmailPEC")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property FirmaEmail() As String
            Get
                Return Me.firmaEmailField
            End Get
            Set
                Me.firmaEmailField = value
                Me.RaisePropertyChanged("FirmaEmail")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
        Public Property Invio() As Boolean
            Get
                Return Me.invioField
            End Get
            Set
                Me.invioField = value
                Me.RaisePropertyChanged("Invio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
        Public Property Mansione() As String
            Get
                Return Me.mansioneField
            End Get
            Set
                Me.mansioneField = value
                Me.RaisePropertyChanged("Mansione")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
        Public Property PageDefault() As String
            Get
                Return Me.pageDefaultField
            End Get
            Set
                Me.pageDefaultField = value
                Me.RaisePropertyChanged("PageDefault")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
        Public Property PartitaIva() As String
            Get
                Return Me.partitaIvaField
            End Get
            Set
                Me.partitaIvaField = value
                Me.RaisePropertyChanged("PartitaIva")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
        Public Property PartitaIva_Paese() As String
            Get
                Return Me.partitaIva_PaeseField
            End Get
            Set
                Me.partitaIva_PaeseField = value
                ' The literal includes the underscore, so it matches the property name
                ' PartitaIva_Paese that listeners compare against.
                Me.RaisePropertyChanged("PartitaIva_Paese")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
        Public Property Ruolo() As String
            Get
                Return Me.ruoloField
            End Get
            Set
                Me.ruoloField = value
                Me.RaisePropertyChanged("Ruolo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=20)>  _
        Public Property Telefono() As String
            Get
                Return Me.telefonoField
            End Get
            Set
                Me.telefonoField = value
                Me.RaisePropertyChanged("Telefono")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared separately in each class, so subscribing to one object's changes does not
        ''' report changes in any nested or sibling object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class DocumentsDigitalSignatureRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds a Long IdFirmatario, a Long array IdsDocumentiConservati, an Otp string and a
        ''' TipoFirma value, serialized in that order. IdFirmatario is not nullable, so it is
        ''' written as 0 when never assigned.
        ''' </summary>
        Private idFirmatarioField As Long
        
        ''' <summary>
        ''' Without an XmlArrayItem setting, each Long is written as a child element named long
        ''' inside the IdsDocumentiConservati wrapper; for example, three ids produce three such
        ''' children. Duplicate ids are kept exactly as given.
        ''' </summary>
        Private idsDocumentiConservatiField() As Long
        
        ''' <summary>
        ''' Plain String without IsNullable, so Nothing leaves the Otp element out of the XML, while
        ''' an empty string writes an empty element.
        ''' </summary>
        Private otpField As String
        
        Private tipoFirmaField As TipoFirmaFile
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property IdFirmatario() As Long
            Get
                Return Me.idFirmatarioField
            End Get
            Set
                Me.idFirmatarioField = value
                Me.RaisePropertyChanged("IdFirmatario")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
        Public Property IdsDocumentiConservati() As Long()
            Get
                Return Me.idsDocumentiConservatiField
            End Get
            Set
                ' Stores the caller's array reference directly, so later edits the caller makes to
                ' that array are visible through this property without any event.
                Me.idsDocumentiConservatiField = value
                Me.RaisePropertyChanged("IdsDocumentiConservati")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property Otp() As String
            Get
                Return Me.otpField
            End Get
            Set
                Me.otpField = value
                Me.RaisePropertyChanged("Otp")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property TipoFirma() As TipoFirmaFile
            Get
                Return Me.tipoFirmaField
            End Get
            Set
                Me.tipoFirmaField = value
                ' Raises TipoFirma after storing the value, keeping the same order as the other
                ' setters.
                Me.RaisePropertyChanged("TipoFirma")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Signals listeners on the calling thread; a handler that throws will propagate the
            ' exception out of the setter that triggered it, after the field has already been
            ' updated.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
