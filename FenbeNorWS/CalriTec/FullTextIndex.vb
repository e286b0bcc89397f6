' Defines plain data records that carry full-text search results and their metadata to and from
' XML through the XmlSerializer. Each record also implements INotifyPropertyChanged so that bound
' views can react to edits. FullTextIndexedDocument holds one document's metadata, text and access
' lists, and FullTextFacetField groups key/integer pairs under a facet key. FullTextIndexMapping
' ties an integer key to string pairs, and FullTextHighlight ties a snippet key to pairs whose
' values are string arrays. The containers hold their pair types in arrays, so a whole result
' serializes as nested elements. Every setter stores the value first and then raises
' PropertyChanged with its own property name, and instances share no state.
Option Strict On
Option Explicit On


Namespace CalriTec
    
    ''' <summary>
    ''' XmlType puts the type's elements in a fixed XML namespace, so whatever reads or writes this
    ''' XML must use the same namespace URI for the elements to bind. DebuggerStepThrough makes the
    ''' debugger skip these accessors, and DesignerCategory("code") keeps the class in the code
    ''' view. Serializable also lets the fields go through runtime serialization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class FullTextIndexedDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Id is a non-nullable Long, so an instance that never had it set still writes an Id
        ''' element with the value 0.
        ''' </summary>
        Private idField As Long
        
        ''' <summary>
        ''' Score and the other Nullable fields start as Nothing. Because their properties carry
        ''' IsNullable:=true, a Nothing value is written as an element marked xsi:nil instead of
        ''' being left out.
        ''' </summary>
        Private scoreField As System.Nullable(Of Double)
        
        ''' <summary>
        ''' Strings start as Nothing. On properties without IsNullable:=true, a Nothing string is
        ''' dropped from the XML and reads back as Nothing, while an empty string is written as an
        ''' empty element and reads back as an empty string.
        ''' </summary>
        Private fileNameField As String
        
        Private companyAliasField As String
        
        Private companyAliasIdField As System.Nullable(Of Integer)
        
        Private typeField As String
        
        Private typeIdField As System.Nullable(Of Integer)
        
        Private createdAtField As System.Nullable(Of Date)
        
        Private lastModifiedField As System.Nullable(Of Date)
        
        Private yearField As System.Nullable(Of Integer)
        
        Private legalizedField As System.Nullable(Of Boolean)
        
        Private bodyField As String
        
        ''' <summary>
        ''' The ten index slots are independent strings, and nothing in this class ties them to the
        ''' IndexKey values of FullTextIndexMapping.
        ''' </summary>
        Private index1Field As String
        
        Private index2Field As String
        
        Private index3Field As String
        
        Private index4Field As String
        
        Private index5Field As String
        
        Private index6Field As String
        
        Private index7Field As String
        
        Private index8Field As String
        
        Private index9Field As String
        
        Private index10Field As String
        
        Private companyNameField As String
        
        Private protocolsField As String
        
        ''' <summary>
        ''' Array fields start as Nothing. A Nothing array writes no element at all, while an empty
        ''' array writes an empty wrapper element and reads back as a zero-length array.
        ''' </summary>
        Private notesField() As String
        
        Private creatorField As String
        
        Private fileTypeField As String
        
        ''' <summary>
        ''' FileSize is a plain Single, so after serialization an unset size cannot be told apart
        ''' from a size of 0.
        ''' </summary>
        Private fileSizeField As Single
        
        ''' <summary>
        ''' AuthorizedUsers holds integers while ActiveUsers holds strings. The two lists are stored
        ''' separately and are not checked against each other.
        ''' </summary>
        Private authorizedUsersField() As Integer
        
        Private activeUsersField() As String
        
        Private foldersField() As String
        
        ''' <summary>
        ''' GuidFolders and Folders are independent arrays, and no code here keeps their lengths or
        ''' order in step.
        ''' </summary>
        Private guidFoldersField() As System.Guid
        
        ''' <summary>
        ''' Lock is a nullable flag while UserLock is a plain Integer defaulting to 0, so a UserLock
        ''' that was never set looks the same as one set to 0.
        ''' </summary>
        Private lockField As System.Nullable(Of Boolean)
        
        Private userLockField As Integer
        
        Private versioningIdField As Long
        
        Private revisionField As Integer
        
        ''' <summary>
        ''' Dossiers/DossiersId and Contacts/ContactsId come as pairs of name and id arrays, but
        ''' each array is assigned on its own. A caller that relies on matching indexes must assign
        ''' both arrays with equal lengths.
        ''' </summary>
        Private dossiersField() As String
        
        Private dossiersIdField() As Long
        
        Private contactsField() As String
        
        Private contactsIdField() As Long
        
        ''' <summary>
        ''' Once any member uses Order, the XmlSerializer requires every serialized member to have
        ''' one. Here Order fixes the element sequence from 0 to 39, so a new property needs the
        ''' next free number, and renumbering changes the XML that the other side expects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Id() As Long
            Get
                Return Me.idField
            End Get
            Set
                ' Each setter assigns before raising the event, so a handler that reads the
                ' property inside PropertyChanged sees the new value. The event fires on every
                ' assignment, even one that stores the value already held.
                Me.idField = value
                ' The name passed here must match the property name exactly, because listeners
                ' such as data bindings compare it with the name they track.
                Me.RaisePropertyChanged("Id")
            End Set
        End Property
        
        ''' <summary>
        ''' With IsNullable:=true, Score = Nothing is written as an element with xsi:nil="true",
        ''' while Score = 1.5 is written with the text 1.5.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property Score() As System.Nullable(Of Double)
            Get
                Return Me.scoreField
            End Get
            Set
                Me.scoreField = value
                Me.RaisePropertyChanged("Score")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property FileName() As String
            Get
                Return Me.fileNameField
            End Get
            Set
                Me.fileNameField = value
                Me.RaisePropertyChanged("FileName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property CompanyAlias() As String
            Get
                Return Me.companyAliasField
            End Get
            Set
                Me.companyAliasField = value
                Me.RaisePropertyChanged("CompanyAlias")
            End Set
        End Property
        
        ''' <summary>
        ''' CompanyAliasId and TypeId are nullable and sit next to their string counterparts. Each
        ''' pair can be partly filled, and nothing forces the alias and its id to agree.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property CompanyAliasId() As System.Nullable(Of Integer)
            Get
                Return Me.companyAliasIdField
            End Get
            Set
                Me.companyAliasIdField = value
                Me.RaisePropertyChanged("CompanyAliasId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property Type() As String
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
                Me.RaisePropertyChanged("Type")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property TypeId() As System.Nullable(Of Integer)
            Get
                Return Me.typeIdField
            End Get
            Set
                Me.typeIdField = value
                Me.RaisePropertyChanged("TypeId")
            End Set
        End Property
        
        ''' <summary>
        ''' CreatedAt and LastModified are written as xs:dateTime text. The Kind of the stored Date
        ''' decides whether a Z, an offset or no zone marker appears.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property CreatedAt() As System.Nullable(Of Date)
            Get
                Return Me.createdAtField
            End Get
            Set
                Me.createdAtField = value
                Me.RaisePropertyChanged("CreatedAt")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property LastModified() As System.Nullable(Of Date)
            Get
                Return Me.lastModifiedField
            End Get
            Set
                Me.lastModifiedField = value
                Me.RaisePropertyChanged("LastModified")
            End Set
        End Property
        
        ''' <summary>
        ''' Year is its own nullable value and is not derived from CreatedAt in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
        Public Property Year() As System.Nullable(Of Integer)
            Get
                Return Me.yearField
            End Get
            Set
                Me.yearField = value
                Me.RaisePropertyChanged("Year")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
        Public Property Legalized() As System.Nullable(Of Boolean)
            Get
                Return Me.legalizedField
            End Get
            Set
                Me.legalizedField = value
                Me.RaisePropertyChanged("Legalized")
            End Set
        End Property
        
        ''' <summary>
        ''' Body is stored and returned exactly as given, with no trimming or length limit applied
        ''' here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property Body() As String
            Get
                Return Me.bodyField
            End Get
            Set
                Me.bodyField = value
                Me.RaisePropertyChanged("Body")
            End Set
        End Property
        
        ''' <summary>
        ''' Index1 through Index10 follow one pattern, with consecutive Order values from 12 to 21.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property Index1() As String
            Get
                Return Me.index1Field
            End Get
            Set
                Me.index1Field = value
                Me.RaisePropertyChanged("Index1")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property Index2() As String
            Get
                Return Me.index2Field
            End Get
            Set
                Me.index2Field = value
                Me.RaisePropertyChanged("Index2")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
        Public Property Index3() As String
            Get
                Return Me.index3Field
            End Get
            Set
                Me.index3Field = value
                Me.RaisePropertyChanged("Index3")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
        Public Property Index4() As String
            Get
                Return Me.index4Field
            End Get
            Set
                Me.index4Field = value
                Me.RaisePropertyChanged("Index4")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
        Public Property Index5() As String
            Get
                Return Me.index5Field
            End Get
            Set
                Me.index5Field = value
                Me.RaisePropertyChanged("Index5")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
        Public Property Index6() As String
            Get
                Return Me.index6Field
            End Get
            Set
                Me.index6Field = value
                Me.RaisePropertyChanged("Index6")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
        Public Property Index7() As String
            Get
                Return Me.index7Field
            End Get
            Set
                Me.index7Field = value
                Me.RaisePropertyChanged("Index7")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
        Public Property Index8() As String
            Get
                Return Me.index8Field
            End Get
            Set
                Me.index8Field = value
                Me.RaisePropertyChanged("Index8")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=20)>  _
        Public Property Index9() As String
            Get
                Return Me.index9Field
            End Get
            Set
                Me.index9Field = value
                Me.RaisePropertyChanged("Index9")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=21)>  _
        Public Property Index10() As String
            Get
                Return Me.index10Field
            End Get
            Set
                Me.index10Field = value
                Me.RaisePropertyChanged("Index10")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=22)>  _
        Public Property CompanyName() As String
            Get
                Return Me.companyNameField
            End Get
            Set
                Me.companyNameField = value
                Me.RaisePropertyChanged("CompanyName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=23)>  _
        Public Property Protocols() As String
            Get
                Return Me.protocolsField
            End Get
            Set
                Me.protocolsField = value
                Me.RaisePropertyChanged("Protocols")
            End Set
        End Property
        
        ''' <summary>
        ''' Replacing the array raises PropertyChanged. Changing an element in place through the
        ''' returned reference does not, because the getter hands out the stored array itself.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=24)>  _
        Public Property Notes() As String()
            Get
                Return Me.notesField
            End Get
            Set
                Me.notesField = value
                Me.RaisePropertyChanged("Notes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=25)>  _
        Public Property Creator() As String
            Get
                Return Me.creatorField
            End Get
            Set
                Me.creatorField = value
                Me.RaisePropertyChanged("Creator")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=26)>  _
        Public Property FileType() As String
            Get
                Return Me.fileTypeField
            End Get
            Set
                Me.fileTypeField = value
                Me.RaisePropertyChanged("FileType")
            End Set
        End Property
        
        ''' <summary>
        ''' FileSize has no nullability, so 0 is written when it was never set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=27)>  _
        Public Property FileSize() As Single
            Get
                Return Me.fileSizeField
            End Get
            Set
                Me.fileSizeField = value
                Me.RaisePropertyChanged("FileSize")
            End Set
        End Property
        
        ''' <summary>
        ''' AuthorizedUsers is written as a wrapper element holding one int child per entry.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=28)>  _
        Public Property AuthorizedUsers() As Integer()
            Get
                Return Me.authorizedUsersField
            End Get
            Set
                Me.authorizedUsersField = value
                Me.RaisePropertyChanged("AuthorizedUsers")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute(Order:=29)>  _
        Public Property ActiveUsers() As String()
            Get
                Return Me.activeUsersField
            End Get
            Set
                Me.activeUsersField = value
                Me.RaisePropertyChanged("ActiveUsers")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute(Order:=30)>  _
        Public Property Folders() As String()
            Get
                Return Me.foldersField
            End Get
            Set
                Me.foldersField = value
                Me.RaisePropertyChanged("Folders")
            End Set
        End Property
        
        ''' <summary>
        ''' Each Guid entry is written as a child element in its standard hyphenated text form.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=31)>  _
        Public Property GuidFolders() As System.Guid()
            Get
                Return Me.guidFoldersField
            End Get
            Set
                Me.guidFoldersField = value
                Me.RaisePropertyChanged("GuidFolders")
            End Set
        End Property
        
        ''' <summary>
        ''' With IsNullable:=true, Lock can carry three states: true, false, or a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
        Public Property Lock() As System.Nullable(Of Boolean)
            Get
                Return Me.lockField
            End Get
            Set
                Me.lockField = value
                Me.RaisePropertyChanged("Lock")
            End Set
        End Property
        
        ''' <summary>
        ''' UserLock is always written, with 0 when it was never set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=33)>  _
        Public Property UserLock() As Integer
            Get
                Return Me.userLockField
            End Get
            Set
                Me.userLockField = value
                Me.RaisePropertyChanged("UserLock")
            End Set
        End Property
        
        ''' <summary>
        ''' VersioningId and Revision are plain numbers, so each writes 0 when it was never
        ''' assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=34)>  _
        Public Property VersioningId() As Long
            Get
                Return Me.versioningIdField
            End Get
            Set
                Me.versioningIdField = value
                Me.RaisePropertyChanged("VersioningId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=35)>  _
        Public Property Revision() As Integer
            Get
                Return Me.revisionField
            End Get
            Set
                Me.revisionField = value
                Me.RaisePropertyChanged("Revision")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute(Order:=36)>  _
        Public Property Dossiers() As String()
            Get
                Return Me.dossiersField
            End Get
            Set
                Me.dossiersField = value
                Me.RaisePropertyChanged("Dossiers")
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other arrays here, DossiersId keeps whatever length it is given, and nothing
        ''' compares it with the length of Dossiers.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=37)>  _
        Public Property DossiersId() As Long()
            Get
                Return Me.dossiersIdField
            End Get
            Set
                Me.dossiersIdField = value
                Me.RaisePropertyChanged("DossiersId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute(Order:=38)>  _
        Public Property Contacts() As String()
            Get
                Return Me.contactsField
            End Get
            Set
                Me.contactsField = value
                Me.RaisePropertyChanged("Contacts")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute(Order:=39)>  _
        Public Property ContactsId() As Long()
            Get
                Return Me.contactsIdField
            End Get
            Set
                Me.contactsIdField = value
                Me.RaisePropertyChanged("ContactsId")
            End Set
        End Property
        
        ''' <summary>
        ''' The event is exposed through INotifyPropertyChanged, so binding code finds it without
        ''' knowing the concrete type.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so setters behave the same on
        ''' instances without subscribers. The method is Protected so that a subclass can raise the
        ''' event for properties it adds.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' FullTextFacetField names a facet and lists key/integer pairs under that name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class FullTextFacetField
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' facetKeyField names the facet, and the pairs in facetPropertiesField carry the entries
        ''' beneath it.
        ''' </summary>
        Private facetKeyField As String
        
        Private facetPropertiesField() As FacetPropertyKeyValuePair
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property FacetKey() As String
            Get
                Return Me.facetKeyField
            End Get
            Set
                Me.facetKeyField = value
                Me.RaisePropertyChanged("FacetKey")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArrayItem(IsNullable:=false) means Nothing entries get no nil marker, so they are
        ''' skipped when written. For example, a three-item array with Nothing in the middle reads
        ''' back with two items.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property FacetProperties() As FacetPropertyKeyValuePair()
            Get
                Return Me.facetPropertiesField
            End Get
            Set
                Me.facetPropertiesField = value
                Me.RaisePropertyChanged("FacetProperties")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class FacetPropertyKeyValuePair
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private keyField As String
        
        ''' <summary>
        ''' Value is a non-nullable Integer, so every pair carries a number, with 0 when it was
        ''' never set.
        ''' </summary>
        Private valueField As Integer
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Value() As Integer
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
                Me.RaisePropertyChanged("Value")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' FullTextIndexMapping keys its list of string pairs by an integer rather than by a string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class FullTextIndexMapping
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' IndexKey defaults to 0 and is always written.
        ''' </summary>
        Private indexKeyField As Integer
        
        Private indexPropertiesField() As StringKeyValuePair
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property IndexKey() As Integer
            Get
                Return Me.indexKeyField
            End Get
            Set
                Me.indexKeyField = value
                Me.RaisePropertyChanged("IndexKey")
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing entries in this array are skipped when written, as with FacetProperties, so the
        ''' array read back can be shorter than the one sent.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property IndexProperties() As StringKeyValuePair()
            Get
                Return Me.indexPropertiesField
            End Get
            Set
                Me.indexPropertiesField = value
                Me.RaisePropertyChanged("IndexProperties")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' StringKeyValuePair is the string/string pair held by FullTextIndexMapping. Because the pairs
    ''' sit in a plain array, duplicate keys are not prevented.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class StringKeyValuePair
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private keyField As String
        
        ''' <summary>
        ''' A Nothing Value has no IsNullable marker, so it is left out of the XML and reads back as
        ''' Nothing.
        ''' </summary>
        Private valueField As String
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
                Me.RaisePropertyChanged("Value")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' FullTextHighlight ties a snippet key to pairs whose values are lists of strings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class FullTextHighlight
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private snippetKeyField As String
        
        Private snippetPropertiesField() As SnippetPropertyKeyValuePair
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property SnippetKey() As String
            Get
                Return Me.snippetKeyField
            End Get
            Set
                Me.snippetKeyField = value
                Me.RaisePropertyChanged("SnippetKey")
            End Set
        End Property
        
        ''' <summary>
        ''' As with the other pair arrays, Nothing entries are not written, so they vanish on a
        ''' round trip.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property SnippetProperties() As SnippetPropertyKeyValuePair()
            Get
                Return Me.snippetPropertiesField
            End Get
            Set
                Me.snippetPropertiesField = value
                Me.RaisePropertyChanged("SnippetProperties")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Unlike the other pair types, this one stores Value as an array, so one key can hold several
    ''' strings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SnippetPropertyKeyValuePair
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private keyField As String
        
        Private valueField() As String
        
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
        
        ''' <summary>
        ''' Value is written as a wrapper element with one string child per entry. For example,
        ''' {"a","b"} gives a Value element containing two string elements.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
        Public Property Value() As String()
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
                Me.RaisePropertyChanged("Value")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each of the six classes has its own copy of this method, so any change to how
        ''' notification works must be repeated in all of them.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
