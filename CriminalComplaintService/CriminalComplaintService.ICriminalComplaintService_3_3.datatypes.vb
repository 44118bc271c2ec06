' Defines the fixed value sets that the XML serializer writes as element text in complaint
' documents. XmlEnumAttribute maps each member to the exact text used on the wire, and a member
' without it is written under its own name. The anonymous enums are used inline by the elements
' that hold them, while WeightMeasurementUnitTextType is a named schema type.
Option Strict Off
Option Explicit On


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Enum CriminalComplaintDocumentFilingComplaintTypeText
    
    ''' <summary>
    ''' This is the zero member, so a field of this enum that is never set still serializes as
    ''' Complaint--Summons.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("Complaint--Summons")>  _
    ComplaintSummons
    
    <System.Xml.Serialization.XmlEnumAttribute("Complaint--Warrant")>  _
    ComplaintWarrant
    
    <System.Xml.Serialization.XmlEnumAttribute("Complaint--Order For Detention")>  _
    ComplaintOrderForDetention
    
    ''' <summary>
    ''' This member has no XmlEnumAttribute, so its wire text is exactly Extradition, and renaming
    ''' the member changes the XML.
    ''' </summary>
    Extradition
End Enum

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Enum PersonHeightMeasureTypeMeasureUnitText
    
    Inches
End Enum

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Enum PersonWeightMeasureTypeMeasureUnitText
    
    Pounds
End Enum

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Enum WeightMeasurementUnitTextType
    
    Pounds
End Enum
