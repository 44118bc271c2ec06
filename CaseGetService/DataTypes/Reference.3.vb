' Defines serializable data classes that XmlSerializer maps to elements and attributes in the
' CourtXML/3 namespace, covering citation, officer, control-number, appearance and vehicle data
' for case retrieval. Several classes pair a code attribute with the element's text, so one
' element carries both a code and its readable text.
' CaseGetCitationDocumentTypeCitationIncidentAppearBy holds a CourtLocationCodeTextType, and
' CaseGetVehicleType holds VehicleTypeCodeTextType along with other vehicle types. Every property
' setter stores the value and then raises PropertyChanged with the property's name, so bound
' listeners see each assignment. Within each class the Order values fix the sequence in which
' child elements are written and expected.
Imports System.ComponentModel
Imports System.Runtime.CompilerServices
Imports System.Xml.Serialization


''' <summary>
''' Code/text pair: the code attribute and the text content of one element, so an element like &lt;X
''' code=".."&gt;text&lt;/X&gt; maps to a single instance.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CitationAccidentTypeCodeTextType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private codeField As String
    
    Private valueField As String
    
    ''' <summary>
    ''' XmlAttribute puts this on the enclosing element as an attribute named "code", so the
    ''' property name's casing is the XML name; renaming the property changes the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property code() As String
        Get
            Return Me.codeField
        End Get
        Set
            Me.codeField = value
            ' Raised on every set, even when the new value equals the old one; the string must
            ' match the property name exactly or name-based listeners will miss the change.
            Me.RaisePropertyChanged("code")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlText makes this the element's character content rather than a child element; when this is
    ''' Nothing the element is written with no text.
    ''' </summary>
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
    
    ''' <summary>
    ''' Protected so derived classes can raise the same event; RaiseEvent does nothing when no
    ''' handler is attached, so setters work on instances nobody listens to.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Wraps a single ID child element, so the badge number appears nested as &lt;ID&gt; inside this
''' type's element rather than as its text.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class OfficerBadgeNumberType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private idField As String
    
    ''' <summary>
    ''' When any member of a type sets Order, XmlSerializer requires every serialized element member
    ''' of that type to set it too; adding a member here means giving it an Order as well.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ID() As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
            Me.RaisePropertyChanged("ID")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Same single-ID shape as OfficerBadgeNumberType but a separate schema type, so the two are not
''' interchangeable in serialization.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class ControlNumberType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private idField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ID() As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
            Me.RaisePropertyChanged("ID")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Another code/text pair with the same attribute-plus-text mapping as
''' CitationAccidentTypeCodeTextType, kept as its own type for its own schema element.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CommunityOfOffenseCodeTextType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private codeField As String
    
    Private valueField As String
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property code() As String
        Get
            Return Me.codeField
        End Get
        Set
            Me.codeField = value
            Me.RaisePropertyChanged("code")
        End Set
    End Property
    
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

''' <summary>
''' AnonymousType:=True maps this class to a schema type defined inline within its parent element
''' instead of to a named type, so it is only meant to appear in that one place.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CaseGetCitationDocumentTypeCitationIncidentAppearBy
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' A Date value type, so it is never Nothing; with no matching Specified flag, AppearByDate is
    ''' written even when never assigned, using Date's default value.
    ''' </summary>
    Private appearByDateField As Date
    
    Private appearLocationTextField As CourtLocationCodeTextType
    
    ''' <summary>
    ''' DataType "date" writes only the calendar date as xs:date, so any time of day held in the
    ''' Date is dropped on output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=0)>  _
    Public Property AppearByDate() As Date
        Get
            Return Me.appearByDateField
        End Get
        Set
            Me.appearByDateField = value
            Me.RaisePropertyChanged("AppearByDate")
        End Set
    End Property
    
    ''' <summary>
    ''' IsNullable:=True means a Nothing location is written as an empty element marked
    ''' xsi:nil="true" instead of being left out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property AppearLocationText() As CourtLocationCodeTextType
        Get
            Return Me.appearLocationTextField
        End Get
        Set
            Me.appearLocationTextField = value
            Me.RaisePropertyChanged("AppearLocationText")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Code/text pair used by AppearLocationText; the code attribute and the location text travel
''' together on one element.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CourtLocationCodeTextType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private codeField As String
    
    Private valueField As String
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property code() As String
        Get
            Return Me.codeField
        End Get
        Set
            Me.codeField = value
            Me.RaisePropertyChanged("code")
        End Set
    End Property
    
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

''' <summary>
''' Child elements are written in Order 0 through 8; the two Boolean indicators are the only members
''' paired with XmlIgnore'd Specified flags, which decide whether they are written.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CaseGetVehicleType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private vehicleTypeTextField As VehicleTypeCodeTextType
    
    Private vehicleMakeTextField As VehicleMakeCodeTextType
    
    Private vehicleModelTextField As String
    
    Private vehicleYearField As String
    
    Private vehicleColorTextField As VehicleColorCodeTextType
    
    Private vehicleLicensePlateField As CaseGetVehicleTypeVehicleLicensePlate
    
    Private commercialVehicleIndicatorField As Boolean
    
    ''' <summary>
    ''' Backing flag for CommercialVehicleIndicatorSpecified; it starts False, so the indicator is
    ''' not written until this is set.
    ''' </summary>
    Private commercialVehicleIndicatorFieldSpecified As Boolean
    
    Private hazardousMaterialsIndicatorField As Boolean
    
    Private hazardousMaterialsIndicatorFieldSpecified As Boolean
    
    Private vehicleIDField As VehicleIDType
    
    ''' <summary>
    ''' IsNullable:=True, so a Nothing vehicle type yields an xsi:nil element at position 0 instead
    ''' of leaving the element out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property VehicleTypeText() As VehicleTypeCodeTextType
        Get
            Return Me.vehicleTypeTextField
        End Get
        Set
            Me.vehicleTypeTextField = value
            Me.RaisePropertyChanged("VehicleTypeText")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property VehicleMakeText() As VehicleMakeCodeTextType
        Get
            Return Me.vehicleMakeTextField
        End Get
        Set
            Me.vehicleMakeTextField = value
            Me.RaisePropertyChanged("VehicleMakeText")
        End Set
    End Property
    
    ''' <summary>
    ''' Plain string without IsNullable, so a Nothing model is left out of the output entirely
    ''' rather than written as nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property VehicleModelText() As String
        Get
            Return Me.vehicleModelTextField
        End Get
        Set
            Me.vehicleModelTextField = value
            Me.RaisePropertyChanged("VehicleModelText")
        End Set
    End Property
    
    ''' <summary>
    ''' Stored as a string but declared as xs:gYear; the string is carried through as it stands, so
    ''' callers must supply a year in that lexical form.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="gYear", Order:=3)>  _
    Public Property VehicleYear() As String
        Get
            Return Me.vehicleYearField
        End Get
        Set
            Me.vehicleYearField = value
            Me.RaisePropertyChanged("VehicleYear")
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable like the type and make elements, so the color element is present but nil when this
    ''' is Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property VehicleColorText() As VehicleColorCodeTextType
        Get
            Return Me.vehicleColorTextField
        End Get
        Set
            Me.vehicleColorTextField = value
            Me.RaisePropertyChanged("VehicleColorText")
        End Set
    End Property
    
    ''' <summary>
    ''' No IsNullable, so a Nothing plate leaves the element out instead of writing a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property VehicleLicensePlate() As CaseGetVehicleTypeVehicleLicensePlate
        Get
            Return Me.vehicleLicensePlateField
        End Get
        Set
            Me.vehicleLicensePlateField = value
            Me.RaisePropertyChanged("VehicleLicensePlate")
        End Set
    End Property
    
    ''' <summary>
    ''' Setting this alone does not put it in the XML: XmlSerializer writes the element only when
    ''' CommercialVehicleIndicatorSpecified is True, and on reading it sets that flag True when the
    ''' element is present.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property CommercialVehicleIndicator() As Boolean
        Get
            Return Me.commercialVehicleIndicatorField
        End Get
        Set
            Me.commercialVehicleIndicatorField = value
            Me.RaisePropertyChanged("CommercialVehicleIndicator")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML; XmlSerializer finds it by the "Specified"
    ''' suffix on the matching property name, so renaming either breaks the pairing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CommercialVehicleIndicatorSpecified() As Boolean
        Get
            Return Me.commercialVehicleIndicatorFieldSpecified
        End Get
        Set
            Me.commercialVehicleIndicatorFieldSpecified = value
            Me.RaisePropertyChanged("CommercialVehicleIndicatorSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Written only when HazardousMaterialsIndicatorSpecified is True; otherwise the element is
    ''' skipped, whatever value this holds.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property HazardousMaterialsIndicator() As Boolean
        Get
            Return Me.hazardousMaterialsIndicatorField
        End Get
        Set
            Me.hazardousMaterialsIndicatorField = value
            Me.RaisePropertyChanged("HazardousMaterialsIndicator")
        End Set
    End Property
    
    ''' <summary>
    ''' Its setter does not touch HazardousMaterialsIndicator, and that setter does not touch this
    ''' flag, so callers must set both to write a True or False value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property HazardousMaterialsIndicatorSpecified() As Boolean
        Get
            Return Me.hazardousMaterialsIndicatorFieldSpecified
        End Get
        Set
            Me.hazardousMaterialsIndicatorFieldSpecified = value
            Me.RaisePropertyChanged("HazardousMaterialsIndicatorSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Last element in the sequence; there is no IsNullable or Specified flag, so a Nothing value
    ''' simply leaves the element out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property VehicleID() As VehicleIDType
        Get
            Return Me.vehicleIDField
        End Get
        Set
            Me.vehicleIDField = value
            Me.RaisePropertyChanged("VehicleID")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The argument must match a property name exactly for listeners that filter on
    ''' PropertyChangedEventArgs.PropertyName.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Code/text pair used by CaseGetVehicleType.VehicleTypeText; if that property is Nothing, no
''' instance is written and a nil element appears in its place.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class VehicleTypeCodeTextType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private codeField As String
    
    Private valueField As String
    
    ''' <summary>
    ''' Written as the "code" attribute on the vehicle type element; when Nothing, XmlSerializer
    ''' leaves the attribute out.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property code() As String
        Get
            Return Me.codeField
        End Get
        Set
            Me.codeField = value
            Me.RaisePropertyChanged("code")
        End Set
    End Property
    
    ''' <summary>
    ''' Becomes the text inside the vehicle type element, next to the code attribute above.
    ''' </summary>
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
