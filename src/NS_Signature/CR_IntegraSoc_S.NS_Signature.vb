Imports System.Xml.Serialization

Namespace NS_Signature
''' <summary>
''' IncludeInSchema False keeps this choice enum out of generated schemas. It only tells the
''' serializer which element a choice item holds.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.18020"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.w3.org/2000/09/xmldsig#", IncludeInSchema:=False)> _
Public Enum ItemsChoiceType2
    ''' <summary>
    ''' Item matches an element of any name from any namespace.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("##any:")> _
    Item
    KeyName
    KeyValue
    MgmtData
    PGPData
    RetrievalMethod
    SPKIData
    X509Data
End Enum

End Namespace
