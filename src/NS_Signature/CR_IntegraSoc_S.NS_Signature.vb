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
    ''' <summary>
    ''' Each remaining member stands for the xmldsig element of the same name, because the
    ''' serializer uses the member name as the element name. KeyInfoType.Items maps only X509Data to
    ''' a type, so X509Data is the only value here with a matching element mapping there.
    ''' </summary>
    KeyName
    KeyValue
    MgmtData
    PGPData
    RetrievalMethod
    SPKIData
    X509Data
End Enum

''' <summary>
''' The ds:Signature that ends every eSocial event file. Only the parts that an eSocial signature
''' holds are mapped.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.18020"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.w3.org/2000/09/xmldsig#")> _
Public Class SignatureType

    ''' <summary>
    ''' Backing fields for the three parts of the signature. A field left Nothing makes the
    ''' serializer omit that element when writing.
    ''' </summary>
    Private SignedInfoField As SignedInfoType
    Private SignatureValueField As SignatureValueType
    Private KeyInfoField As KeyInfoType

    ''' <summary>
    ''' Under XML-DSig, SignatureValue is computed over the canonicalized SignedInfo element. Any
    ''' change to SignedInfo or its references after signing therefore breaks verification.
    ''' </summary>
    Public Property SignedInfo() As SignedInfoType
        Get
            Return Me.SignedInfoField
        End Get
        Set(ByVal value As SignedInfoType)
            Me.SignedInfoField = value
        End Set
    End Property

    ''' <summary>
    ''' Holds the raw signature bytes produced over SignedInfo. It must be set after SignedInfo is
    ''' complete, not before.
    ''' </summary>
    Public Property SignatureValue() As SignatureValueType
        Get
            Return Me.SignatureValueField
        End Get
        Set(ByVal value As SignatureValueType)
            Me.SignatureValueField = value
        End Set
    End Property

    ''' <summary>
    ''' The xmldsig schema makes KeyInfo optional. Leaving this Nothing writes a signature with no
    ''' certificate.
    ''' </summary>
    Public Property KeyInfo() As KeyInfoType
        Get
            Return Me.KeyInfoField
        End Get
        Set(ByVal value As KeyInfoType)
            Me.KeyInfoField = value
        End Set
    End Property

End Class

''' <summary>
''' Reference repeats in the schema: each item is its own Reference element, with no wrapper.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.18020"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.w3.org/2000/09/xmldsig#")> _
Public Class SignedInfoType

    Private CanonicalizationMethodField As CanonicalizationMethodType
    Private SignatureMethodField As SignatureMethodType
    ''' <summary>
    ''' Kept as an array so one signature can cover several references. Nothing or an empty array
    ''' writes no Reference element, although the xmldsig schema requires at least one.
    ''' </summary>
    Private ReferenceField As ReferenceType()

    Public Property CanonicalizationMethod() As CanonicalizationMethodType
        Get
            Return Me.CanonicalizationMethodField
        End Get
        Set(ByVal value As CanonicalizationMethodType)
            Me.CanonicalizationMethodField = value
        End Set
    End Property

    Public Property SignatureMethod() As SignatureMethodType
        Get
            Return Me.SignatureMethodField
        End Get
        Set(ByVal value As SignatureMethodType)
            Me.SignatureMethodField = value
        End Set
    End Property

    ''' <summary>
    ''' Naming the element on an array property writes each entry as a sibling Reference element
    ''' directly under SignedInfo. On read, the serializer rebuilds the array from those elements in
    ''' document order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Reference")> _
    Public Property Reference() As ReferenceType()
        Get
            Return Me.ReferenceField
        End Get
        Set(ByVal value As ReferenceType())
            Me.ReferenceField = value
        End Set
    End Property

End Class

''' <summary>
''' Algorithm is written as an attribute, as an URI.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.18020"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.w3.org/2000/09/xmldsig#")> _
Public Class CanonicalizationMethodType

    ''' <summary>
    ''' Holds the canonicalization algorithm URI exactly as written; the class does not validate it.
    ''' Nothing omits the attribute.
    ''' </summary>
    Private AlgorithmField As String

    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="anyURI")> _
    Public Property Algorithm() As String
        Get
            Return Me.AlgorithmField
        End Get
        Set(ByVal value As String)
            Me.AlgorithmField = value
        End Set
    End Property

End Class

''' <summary>
''' Algorithm is written as an attribute, as an URI.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.18020"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.w3.org/2000/09/xmldsig#")> _
Public Class SignatureMethodType

    ''' <summary>
    ''' Holds the signature algorithm URI. It must match the algorithm actually used to compute
    ''' SignatureValue, or verifiers will reject the signature.
    ''' </summary>
    Private AlgorithmField As String

    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="anyURI")> _
    Public Property Algorithm() As String
        Get
            Return Me.AlgorithmField
        End Get
        Set(ByVal value As String)
            Me.AlgorithmField = value
        End Set
    End Property

End Class

''' <summary>
''' Transforms is a wrapper element holding one Transform element per item. DigestValue is written
''' as base64.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.18020"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.w3.org/2000/09/xmldsig#")> _
Public Class ReferenceType

    ''' <summary>
    ''' The transforms, the digest settings and the reference target together decide which bytes are
    ''' hashed into DigestValue.
    ''' </summary>
    Private TransformsField As TransformType()
    Private DigestMethodField As DigestMethodType
    Private DigestValueField As Byte()
    Private URIField As String

    ''' <summary>
    ''' Two entries serialize as one Transforms element holding two Transform elements, in array
    ''' order. Order matters because verifiers apply the transforms in sequence. With IsNullable
    ''' False, a Nothing entry is skipped rather than written as a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Transform", IsNullable:=False)> _
    Public Property Transforms() As TransformType()
        Get
            Return Me.TransformsField
        End Get
        Set(ByVal value As TransformType())
            Me.TransformsField = value
        End Set
    End Property

    ''' <summary>
    ''' Names the hash algorithm whose output is stored in DigestValue. The two must agree.
    ''' </summary>
    Public Property DigestMethod() As DigestMethodType
        Get
            Return Me.DigestMethodField
        End Get
        Set(ByVal value As DigestMethodType)
            Me.DigestMethodField = value
        End Set
    End Property

    ''' <summary>
    ''' The base64 text is 4 characters per started group of 3 bytes. A 32-byte digest gives
    ''' ceil(32/3) = 11 groups, so 44 characters, and a 20-byte digest gives 7 groups, so 28
    ''' characters. Reading decodes the text back into the byte array.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
    Public Property DigestValue() As Byte()
        Get
            Return Me.DigestValueField
        End Get
        Set(ByVal value As Byte())
            Me.DigestValueField = value
        End Set
    End Property

    ''' <summary>
    ''' Written as an attribute of Reference. Under XML-DSig, a value of the form "#id" points at
    ''' the element whose Id attribute equals id, and that element is what gets digested.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="anyURI")> _
    Public Property URI() As String
        Get
            Return Me.URIField
        End Get
        Set(ByVal value As String)
            Me.URIField = value
        End Set
    End Property

End Class

''' <summary>
''' Algorithm is written as an attribute, as an URI.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.18020"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.w3.org/2000/09/xmldsig#")> _
Public Class TransformType

    ''' <summary>
    ''' Each transform is identified only by its algorithm URI. No transform parameters are mapped
    ''' in this class.
    ''' </summary>
    Private AlgorithmField As String

    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="anyURI")> _
    Public Property Algorithm() As String
        Get
            Return Me.AlgorithmField
        End Get
        Set(ByVal value As String)
            Me.AlgorithmField = value
        End Set
    End Property

End Class

''' <summary>
''' Algorithm is written as an attribute, as an URI.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.18020"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.w3.org/2000/09/xmldsig#")> _
Public Class DigestMethodType

    ''' <summary>
    ''' Holds the digest algorithm URI that goes with the DigestValue of the same Reference.
    ''' </summary>
    Private AlgorithmField As String

    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="anyURI")> _
    Public Property Algorithm() As String
        Get
            Return Me.AlgorithmField
        End Get
        Set(ByVal value As String)
            Me.AlgorithmField = value
        End Set
    End Property

End Class

''' <summary>
''' The signature bytes are the element text, written as base64.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.18020"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.w3.org/2000/09/xmldsig#")> _
Public Class SignatureValueType

    ''' <summary>
    ''' Holds the signature bytes in raw form; the encoding happens only during serialization.
    ''' </summary>
    Private ValueField As Byte()

    ''' <summary>
    ''' XmlText makes the bytes the text of SignatureValue itself rather than a child element. For
    ''' example, a 256-byte signature becomes 4 * ceil(256/3) = 344 base64 characters.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute(DataType:="base64Binary")> _
    Public Property Value() As Byte()
        Get
            Return Me.ValueField
        End Get
        Set(ByVal value As Byte())
            Me.ValueField = value
        End Set
    End Property

End Class

''' <summary>
''' Items(i) is the element that ItemsElementName(i) names. Only X509Data is mapped; other key
''' information is not read.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.18020"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.w3.org/2000/09/xmldsig#")> _
Public Class KeyInfoType

    ''' <summary>
    ''' Items and ItemsElementName are parallel arrays that must stay the same length. The
    ''' serializer looks up entry i of the name array to decide how to write entry i of Items.
    ''' </summary>
    Private ItemsField As Object()
    Private ItemsElementNameField As ItemsChoiceType2()

    ''' <summary>
    ''' The choice identifier ties this array to ItemsElementName. Because only X509Data is mapped,
    ''' every Items entry must be an X509DataType paired with ItemsChoiceType2.X509Data.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("X509Data", GetType(X509DataType)), _
     System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemsElementName")> _
    Public Property Items() As Object()
        Get
            Return Me.ItemsField
        End Get
        Set(ByVal value As Object())
            Me.ItemsField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps this array out of the XML. It exists only to steer the choice for Items, and
    ''' the serializer fills it in step with Items when reading.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ItemsElementName"), _
     System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property ItemsElementName() As ItemsChoiceType2()
        Get
            Return Me.ItemsElementNameField
        End Get
        Set(ByVal value As ItemsChoiceType2())
            Me.ItemsElementNameField = value
        End Set
    End Property

End Class

''' <summary>
''' The signer's certificate, DER bytes written as base64.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.18020"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.w3.org/2000/09/xmldsig#")> _
Public Class X509DataType

    ''' <summary>
    ''' Holds the certificate bytes exactly as given. The serializer encodes them to base64 on write
    ''' and decodes them on read, so callers never handle the text form.
    ''' </summary>
    Private X509CertificateField As Byte()

    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
    Public Property X509Certificate() As Byte()
        Get
            Return Me.X509CertificateField
        End Get
        Set(ByVal value As Byte())
            Me.X509CertificateField = value
        End Set
    End Property

End Class

End Namespace
