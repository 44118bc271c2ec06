' Defines the classes that XmlSerializer turns into the body of a request that adds a document to
' a court case, all in the namespace named in each XmlType attribute. AddCaseDocument is the root.
' It carries an e-file ID, the submitting agency, one or more case identifiers, the Document and
' the AttachToCaseEvent choice between an existing and a new case event. The Document's
' BinaryObject holds the file bytes and their type. Each ID class wraps one string written as an
' ID child element. Every property setter stores its value and then raises PropertyChanged with
' the property's name, so a request can be bound and observed while it is being filled in.
Option Strict On
Option Explicit On

' Classes of the CaseDocumentService reference that its other files use and that the first commit
' did not hold, written with only the members that are used. AddCaseDocument, the request body,
' was missing altogether: it holds what adding a document needs, its parts named as the classes
' beside it show (AddCaseDocumentAttachToCaseEvent..., AddCaseDocumentDocumentBinaryObject...).

''' <summary>
''' The request body: the document, the case it is for (a court file number or a citation, the
''' same choice as AddCaseDocumentResponseAcceptedByCourt) and the case event it attaches to.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class AddCaseDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each field backs one property and its element. None of the element attributes here set
    ''' IsNullable, so a field left Nothing is left out of the XML instead of being written as an
    ''' empty or nil element.
    ''' </summary>
    Private eFileIDField As EFileIDType
    
    Private submittingAgencyORIField As SubmittingAgencyORIType
    
    ''' <summary>
    ''' Holds the case identifiers for the request; the Items property explains how each entry gets
    ''' its element name.
    ''' </summary>
    Private itemsField As Object()
    
    Private documentField As AddCaseDocumentDocument
    
    Private attachToCaseEventField As AddCaseDocumentAttachToCaseEvent
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property EFileID() As EFileIDType
        Get
            Return Me.eFileIDField
        End Get
        Set
            Me.eFileIDField = value
            ' The event is raised after the field changes, with no comparison to the old value, so
            ' assigning the same ID again still notifies listeners. The string must match the
            ' property name exactly, or a binding listening for "EFileID" will miss the change
            ' when the property is renamed.
            Me.RaisePropertyChanged("EFileID")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property SubmittingAgencyORI() As SubmittingAgencyORIType
        Get
            Return Me.submittingAgencyORIField
        End Get
        Set
            Me.submittingAgencyORIField = value
            ' The agency wrapper is written at position 1, after EFileID and before the case
            ' identifiers, as the Order values require.
            Me.RaisePropertyChanged("SubmittingAgencyORI")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("CitationNumber", GetType(AddCaseDocumentResponseAcceptedByCourtCitationNumber), Order:=2),  _
     System.Xml.Serialization.XmlElementAttribute("CourtFileNumber", GetType(CourtFileNumberType), Order:=2)>  _
    Public Property Items() As Object()
        Get
            Return Me.itemsField
        End Get
        Set
            ' Each array entry is written as its own sibling element at position 2, with no
            ' wrapping element. The serializer names each entry by its runtime type. For example,
            ' {New CourtFileNumberType With {.ID = "A1"}} writes
            ' <CourtFileNumber><ID>A1</ID></CourtFileNumber> between SubmittingAgencyORI and
            ' Document. The two listed types differ, so no choice identifier array is needed. An
            ' entry of any other type makes serialization throw InvalidOperationException.
            Me.itemsField = value
            Me.RaisePropertyChanged("Items")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property Document() As AddCaseDocumentDocument
        Get
            Return Me.documentField
        End Get
        Set
            Me.documentField = value
            ' The document's contents are nested as Document/BinaryObject, so setting this to
            ' Nothing drops the file and its type from the request together.
            Me.RaisePropertyChanged("Document")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property AttachToCaseEvent() As AddCaseDocumentAttachToCaseEvent
        Get
            Return Me.attachToCaseEventField
        End Get
        Set
            ' Written last, at order 4. What it attaches to is decided by the type of object
            ' placed in AddCaseDocumentAttachToCaseEvent.Item.
            Me.attachToCaseEventField = value
            Me.RaisePropertyChanged("AttachToCaseEvent")
        End Set
    End Property
    
    ''' <summary>
    ''' Each class declares its own event because every class here derives straight from Object.
    ''' RaiseEvent does nothing when no handler is attached, so setting properties with no listener
    ''' costs only the allocation of the arguments.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so derived classes can raise the event for their own properties. Every setter in
    ''' the class passes its own property name through here.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class AddCaseDocumentDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Document's only child. The bytes and their type sit one level further down, in a
    ''' BinaryObject element of their own.
    ''' </summary>
    Private binaryObjectField As AddCaseDocumentDocumentBinaryObject
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property BinaryObject() As AddCaseDocumentDocumentBinaryObject
        Get
            Return Me.binaryObjectField
        End Get
        Set
            Me.binaryObjectField = value
            Me.RaisePropertyChanged("BinaryObject")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
''' <summary>
''' The document's content, written as base64 text, and its MIME type.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class AddCaseDocumentDocumentBinaryObject
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Written as an XML attribute on the BinaryObject element, not as a child element, because the
    ''' property carries XmlAttributeAttribute.
    ''' </summary>
    Private binaryObjectTypeField As AddCaseDocumentDocumentBinaryObjectBinaryObjectType
    
    ''' <summary>
    ''' Raw bytes. The serializer base64-encodes them into the element's text when writing and
    ''' decodes them when reading, so callers always handle plain bytes. For example, {72, 105} is
    ''' written as the text SGk=.
    ''' </summary>
    Private valueField As Byte()
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property BinaryObjectType() As AddCaseDocumentDocumentBinaryObjectBinaryObjectType
        Get
            Return Me.binaryObjectTypeField
        End Get
        Set
            Me.binaryObjectTypeField = value
            Me.RaisePropertyChanged("BinaryObjectType")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTextAttribute(DataType:="base64Binary")>  _
    Public Property Value() As Byte()
        Get
            Return Me.valueField
        End Get
        Set
            ' Only the array reference is stored. Changing the array's contents after assigning it
            ' changes what is serialized later, and raises no PropertyChanged.
            Me.valueField = value
            Me.RaisePropertyChanged("Value")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class AddCaseDocumentAttachToCaseEvent
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds a single case event, written as either an ExistingCaseEvent or a NewCaseEvent element.
    ''' It is typed Object because the two options share no declared type. The serializer picks the
    ''' element name from the object's runtime type. An object of any other type makes serialization
    ''' fail.
    ''' </summary>
    Private itemField As Object
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ExistingCaseEvent", GetType(AddCaseDocumentAttachToCaseEventExistingCaseEvent), Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("NewCaseEvent", GetType(AddCaseDocumentAttachToCaseEventNewCaseEvent), Order:=0)>  _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
            Me.RaisePropertyChanged("Item")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CaseEventTypeCodeTextType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' XmlText makes the string the element's own text content, so an instance is written as a
    ''' single element holding the code, with no child elements.
    ''' </summary>
    Private valueField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTextAttribute()>  _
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
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CourtFileNumberType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The number sits in an ID child element. Used through AddCaseDocument.Items, it is written as
    ''' &lt;CourtFileNumber&gt;&lt;ID&gt;value&lt;/ID&gt;&lt;/CourtFileNumber&gt;. An ID left
    ''' Nothing leaves an empty CourtFileNumber element.
    ''' </summary>
    Private iDField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ID() As String
        Get
            Return Me.iDField
        End Get
        Set
            Me.iDField = value
            Me.RaisePropertyChanged("ID")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class CitationNumberType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Same shape as CourtFileNumberType: the citation number is written as the text of a single ID
    ''' child element.
    ''' </summary>
    Private iDField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ID() As String
        Get
            Return Me.iDField
        End Get
        Set
            Me.iDField = value
            Me.RaisePropertyChanged("ID")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class IssuingAgencyORIType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the issuing agency's identifier as an ID child element, in the same pattern as the
    ''' other ID wrappers.
    ''' </summary>
    Private iDField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ID() As String
        Get
            Return Me.iDField
        End Get
        Set
            Me.iDField = value
            Me.RaisePropertyChanged("ID")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class EFileIDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Through AddCaseDocument.EFileID, this is written first in the request as
    ''' &lt;EFileID&gt;&lt;ID&gt;value&lt;/ID&gt;&lt;/EFileID&gt;.
    ''' </summary>
    Private iDField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ID() As String
        Get
            Return Me.iDField
        End Get
        Set
            Me.iDField = value
            Me.RaisePropertyChanged("ID")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Partial Public Class SubmittingAgencyORIType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Through AddCaseDocument.SubmittingAgencyORI, this is written second in the request, with the
    ''' agency identifier as its ID child.
    ''' </summary>
    Private iDField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ID() As String
        Get
            Return Me.iDField
        End Get
        Set
            Me.iDField = value
            Me.RaisePropertyChanged("ID")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
