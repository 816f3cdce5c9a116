Imports System.Xml.Serialization
Imports System.CodeDom.Compiler
Imports System.ComponentModel

Namespace ns_evtAfastTemp
''' <summary>
''' Every type here is bound to this exact schema namespace. Files using another namespace URI do
''' not deserialize into these classes.
''' </summary>
<GeneratedCodeAttribute("xsd", "4.8.3928.0"), SerializableAttribute(), _
 DebuggerStepThroughAttribute(), DesignerCategoryAttribute("code"), _
 XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtAfastTemp/v_S_01_00_00")> _
Public Class T_ideEmpregador

    ''' <summary>
    ''' A Short with no Specified flag, so it is always written, as 0 when unset.
    ''' </summary>
    Private tpInscField As Short

    ''' <summary>
    ''' Held as text, so leading zeros survive a read and write; while Nothing, the nrInsc element
    ''' is dropped from the output, but tpInsc is still written.
    ''' </summary>
    Private nrInscField As String

    ''' <summary>
    ''' If a file has no tpInsc element, the value stays 0 after reading, so a missing element
    ''' cannot be told apart from an explicit 0.
    ''' </summary>
    Public Property tpInsc() As Short
        Get
            Return Me.tpInscField
        End Get
        Set(ByVal value As Short)
            Me.tpInscField = Value
        End Set
    End Property

    ''' <summary>
    ''' The setter stores the value as given; no length or digit check happens here or in the
    ''' serializer.
    ''' </summary>
    Public Property nrInsc() As String
        Get
            Return Me.nrInscField
        End Get
        Set(ByVal value As String)
            Me.nrInscField = Value
        End Set
    End Property

End Class

''' <summary>
''' AnonymousType means this class stands for an inline element of the schema, not a named schema
''' type.
''' </summary>
<GeneratedCodeAttribute("xsd", "4.8.3928.0"), SerializableAttribute(), _
 DebuggerStepThroughAttribute(), DesignerCategoryAttribute("code"), _
 XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtAfastTemp/v_S_01_00_00")> _
Public Class eSocialEvtAfastTempIdeVinculo

    ''' <summary>
    ''' cpfTrab and matricula are plain strings: each is left out of the output while Nothing, and
    ''' an empty string writes an empty element.
    ''' </summary>
    Private cpfTrabField As String

    Private matriculaField As String

    Private codCategField As String

    ''' <summary>
    ''' The setter accepts any text, including Nothing; only a non-Nothing value produces a cpfTrab
    ''' element.
    ''' </summary>
    Public Property cpfTrab() As String
        Get
            Return Me.cpfTrabField
        End Get
        Set(ByVal value As String)
            Me.cpfTrabField = Value
        End Set
    End Property

    Public Property matricula() As String
        Get
            Return Me.matriculaField
        End Get
        Set(ByVal value As String)
            Me.matriculaField = Value
        End Set
    End Property

    ''' <summary>
    ''' The xsd integer type is kept as text, so values are neither range-checked nor converted to a
    ''' number.
    ''' </summary>
    <XmlElementAttribute(DataType:="integer")> _
    Public Property codCateg() As String
        Get
            Return Me.codCategField
        End Get
        Set(ByVal value As String)
            Me.codCategField = Value
        End Set
    End Property

End Class

''' <summary>
''' Groups the three leave blocks; the serializer writes them as children of infoAfastamento in the
''' order the properties are declared: iniAfastamento, infoRetif, fimAfastamento.
''' </summary>
<GeneratedCodeAttribute("xsd", "4.8.3928.0"), SerializableAttribute(), _
 DebuggerStepThroughAttribute(), DesignerCategoryAttribute("code"), _
 XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtAfastTemp/v_S_01_00_00")> _
Public Class eSocialEvtAfastTempInfoAfastamento

    Private iniAfastamentoField As eSocialEvtAfastTempInfoAfastamentoIniAfastamento

    Private infoRetifField As eSocialEvtAfastTempInfoAfastamentoInfoRetif

    Private fimAfastamentoField As eSocialEvtAfastTempInfoAfastamentoFimAfastamento

    ''' <summary>
    ''' Children are created up front. Serializing an untouched instance emits empty child elements
    ''' unless the property is set to Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        ' After deserializing, a group missing from the file still holds this empty instance, so
        ' absence cannot be detected by testing for Nothing.
        Me.iniAfastamentoField = New eSocialEvtAfastTempInfoAfastamentoIniAfastamento()
        ' Untouched, this child serializes as an infoRetif element holding only origRetif with
        ' value 0, because tpProcSpecified starts False and nrProc is Nothing.
        Me.infoRetifField = New eSocialEvtAfastTempInfoAfastamentoInfoRetif()
        ' Untouched, this writes fimAfastamento with dtTermAfast 0001-01-01, the Date default in
        ' date format, since that date has no Specified flag.
        Me.fimAfastamentoField = New eSocialEvtAfastTempInfoAfastamentoFimAfastamento()
    End Sub

    ''' <summary>
    ''' The getter returns the pre-built child, so callers can fill its fields in place, e.g.
    ''' infoAfastamento.iniAfastamento.dtIniAfast, without constructing the group first.
    ''' </summary>
    Public Property iniAfastamento() As eSocialEvtAfastTempInfoAfastamentoIniAfastamento
        Get
            Return Me.iniAfastamentoField
        End Get
        Set(ByVal value As eSocialEvtAfastTempInfoAfastamentoIniAfastamento)
            Me.iniAfastamentoField = Value
        End Set
    End Property

    Public Property infoRetif() As eSocialEvtAfastTempInfoAfastamentoInfoRetif
        Get
            Return Me.infoRetifField
        End Get
        Set(ByVal value As eSocialEvtAfastTempInfoAfastamentoInfoRetif)
            Me.infoRetifField = Value
        End Set
    End Property

    Public Property fimAfastamento() As eSocialEvtAfastTempInfoAfastamentoFimAfastamento
        Get
            Return Me.fimAfastamentoField
        End Get
        Set(ByVal value As eSocialEvtAfastTempInfoAfastamentoFimAfastamento)
            Me.fimAfastamentoField = Value
        End Set
    End Property

End Class
End Namespace

Namespace ns_evtAfastTemp
''' <summary>
''' Mixes a date that is always written (dtIniAfast), strings written only when not Nothing
''' (codMotAfast, observacao), flag-gated values (infoMesmoMtv, tpAcidTransito) and four sub-groups
''' built in the constructor.
''' </summary>
<GeneratedCodeAttribute("xsd", "4.8.3928.0"), SerializableAttribute(), _
 DebuggerStepThroughAttribute(), DesignerCategoryAttribute("code"), _
 XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtAfastTemp/v_S_01_00_00")> _
Public Class eSocialEvtAfastTempInfoAfastamentoIniAfastamento

    Private dtIniAfastField As Date

    ''' <summary>
    ''' Kept as text; Nothing omits the codMotAfast element, while an empty string writes an empty
    ''' one.
    ''' </summary>
    Private codMotAfastField As String

    ''' <summary>
    ''' Written only when infoMesmoMtvSpecified is True. The serializer sets that flag to True when
    ''' the element is read.
    ''' </summary>
    Private infoMesmoMtvField As String

    ''' <summary>
    ''' After reading a file without infoMesmoMtv, this stays False and the string stays Nothing, so
    ''' the flag is the reliable test for presence.
    ''' </summary>
    Private infoMesmoMtvFieldSpecified As Boolean

    ''' <summary>
    ''' tpAcidTransito is written only if tpAcidTransitoSpecified is True. Setting the value alone
    ''' leaves it out of the XML.
    ''' </summary>
    Private tpAcidTransitoField As Short

    ''' <summary>
    ''' Read from a file lacking tpAcidTransito, the value is 0 and this flag is False; test the
    ''' flag, not the value, since 0 is also what an unset Short holds.
    ''' </summary>
    Private tpAcidTransitoFieldSpecified As Boolean

    Private observacaoField As String

    Private perAquisField As eSocialEvtAfastTempInfoAfastamentoIniAfastamentoPerAquis

    Private infoCessaoField As eSocialEvtAfastTempInfoAfastamentoIniAfastamentoInfoCessao

    Private infoMandSindField As eSocialEvtAfastTempInfoAfastamentoIniAfastamentoInfoMandSind

    Private infoMandEletField As eSocialEvtAfastTempInfoAfastamentoIniAfastamentoInfoMandElet

    ''' <summary>
    ''' Same up-front construction as the parent: absent optional groups read back as empty objects,
    ''' and untouched ones are serialized as empty elements.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        ' Untouched, perAquis serializes with dtInicio 0001-01-01 and no dtFim, because dtInicio
        ' has no flag and dtFimSpecified starts False.
        Me.perAquisField = New eSocialEvtAfastTempInfoAfastamentoIniAfastamentoPerAquis()
        ' Untouched, infoCessao still writes infOnus as 0, since that Short has no flag, and
        ' leaves out cnpjCess while it is Nothing.
        Me.infoCessaoField = New eSocialEvtAfastTempInfoAfastamentoIniAfastamentoInfoCessao()
        ' Likewise, infoMandSind writes infOnusRemun as 0 and omits cnpjSind while it is Nothing.
        Me.infoMandSindField = New eSocialEvtAfastTempInfoAfastamentoIniAfastamentoInfoMandSind()
        ' Untouched, infoMandElet has nothing to write inside, because cnpjMandElet is Nothing and
        ' indRemunCargo is unflagged, so it comes out as an empty infoMandElet element.
        Me.infoMandEletField = New eSocialEvtAfastTempInfoAfastamentoIniAfastamentoInfoMandElet()
    End Sub

    ''' <summary>
    ''' The date data type writes only the date part, e.g. 2024-03-05, and any time of day is
    ''' dropped.
    ''' </summary>
    <XmlElementAttribute(DataType:="date")> _
    Public Property dtIniAfast() As Date
        Get
            Return Me.dtIniAfastField
        End Get
        Set(ByVal value As Date)
            Me.dtIniAfastField = Value
        End Set
    End Property

    Public Property codMotAfast() As String
        Get
            Return Me.codMotAfastField
        End Get
        Set(ByVal value As String)
            Me.codMotAfastField = Value
        End Set
    End Property

    Public Property infoMesmoMtv() As String
        Get
            Return Me.infoMesmoMtvField
        End Get
        Set(ByVal value As String)
            Me.infoMesmoMtvField = Value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML; the serializer pairs it with infoMesmoMtv by
    ''' the Specified name suffix, so renaming either side breaks the pairing.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    Public Property infoMesmoMtvSpecified() As Boolean
        Get
            Return Me.infoMesmoMtvFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.infoMesmoMtvFieldSpecified = Value
        End Set
    End Property

    Public Property tpAcidTransito() As Short
        Get
            Return Me.tpAcidTransitoField
        End Get
        Set(ByVal value As Short)
            Me.tpAcidTransitoField = Value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property tpAcidTransitoSpecified() As Boolean
        Get
            Return Me.tpAcidTransitoFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.tpAcidTransitoFieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Free text, written as given; the serializer escapes characters such as ampersand, and
    ''' Nothing omits the element.
    ''' </summary>
    Public Property observacao() As String
        Get
            Return Me.observacaoField
        End Get
        Set(ByVal value As String)
            Me.observacaoField = Value
        End Set
    End Property

    Public Property perAquis() As eSocialEvtAfastTempInfoAfastamentoIniAfastamentoPerAquis
        Get
            Return Me.perAquisField
        End Get
        Set(ByVal value As eSocialEvtAfastTempInfoAfastamentoIniAfastamentoPerAquis)
            Me.perAquisField = Value
        End Set
    End Property

    Public Property infoCessao() As eSocialEvtAfastTempInfoAfastamentoIniAfastamentoInfoCessao
        Get
            Return Me.infoCessaoField
        End Get
        Set(ByVal value As eSocialEvtAfastTempInfoAfastamentoIniAfastamentoInfoCessao)
            Me.infoCessaoField = Value
        End Set
    End Property

    Public Property infoMandSind() As eSocialEvtAfastTempInfoAfastamentoIniAfastamentoInfoMandSind
        Get
            Return Me.infoMandSindField
        End Get
        Set(ByVal value As eSocialEvtAfastTempInfoAfastamentoIniAfastamentoInfoMandSind)
            Me.infoMandSindField = Value
        End Set
    End Property

    Public Property infoMandElet() As eSocialEvtAfastTempInfoAfastamentoIniAfastamentoInfoMandElet
        Get
            Return Me.infoMandEletField
        End Get
        Set(ByVal value As eSocialEvtAfastTempInfoAfastamentoIniAfastamentoInfoMandElet)
            Me.infoMandEletField = Value
        End Set
    End Property

End Class
End Namespace
Namespace ns_evtAfastTemp
''' <summary>
''' dtInicio and dtFim are written as year-month-day only, so equal calendar days compare equal
''' after a round trip even if the times of day differed.
''' </summary>
<GeneratedCodeAttribute("xsd", "4.8.3928.0"), SerializableAttribute(), _
 DebuggerStepThroughAttribute(), DesignerCategoryAttribute("code"), _
 XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtAfastTemp/v_S_01_00_00")> _
Public Class eSocialEvtAfastTempInfoAfastamentoIniAfastamentoPerAquis

    Private dtInicioField As Date

    Private dtFimField As Date

    ''' <summary>
    ''' On reading, this flag turns True only if dtFim is present; otherwise dtFim stays at
    ''' 0001-01-01 and should not be taken as a real date.
    ''' </summary>
    Private dtFimFieldSpecified As Boolean

    <XmlElementAttribute(DataType:="date")> _
    Public Property dtInicio() As Date
        Get
            Return Me.dtInicioField
        End Get
        Set(ByVal value As Date)
            Me.dtInicioField = Value
        End Set
    End Property

    ''' <summary>
    ''' dtFim is written only when dtFimSpecified is True. dtInicio has no flag and is always
    ''' written.
    ''' </summary>
    <XmlElementAttribute(DataType:="date")> _
    Public Property dtFim() As Date
        Get
            Return Me.dtFimField
        End Get
        Set(ByVal value As Date)
            Me.dtFimField = Value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property dtFimSpecified() As Boolean
        Get
            Return Me.dtFimFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.dtFimFieldSpecified = Value
        End Set
    End Property

End Class
End Namespace
Namespace ns_evtAfastTemp
''' <summary>
''' cnpjMandElet is kept as text, so digits and leading zeros pass through unchanged; with no
''' constructor, both fields start as Nothing and False.
''' </summary>
<GeneratedCodeAttribute("xsd", "4.8.3928.0"), SerializableAttribute(), _
 DebuggerStepThroughAttribute(), DesignerCategoryAttribute("code"), _
 XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtAfastTemp/v_S_01_00_00")> _
Public Class eSocialEvtAfastTempInfoAfastamentoIniAfastamentoInfoMandElet

    Private cnpjMandEletField As String

    ''' <summary>
    ''' After a read, the paired flag is True when indRemunCargo appeared in the file and stays
    ''' False otherwise, so check it before using this value.
    ''' </summary>
    Private indRemunCargoField As String

    ''' <summary>
    ''' indRemunCargo is omitted from output unless this flag is True.
    ''' </summary>
    Private indRemunCargoFieldSpecified As Boolean

    Public Property cnpjMandElet() As String
        Get
            Return Me.cnpjMandEletField
        End Get
        Set(ByVal value As String)
            Me.cnpjMandEletField = Value
        End Set
    End Property

    Public Property indRemunCargo() As String
        Get
            Return Me.indRemunCargoField
        End Get
        Set(ByVal value As String)
            Me.indRemunCargoField = Value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property indRemunCargoSpecified() As Boolean
        Get
            Return Me.indRemunCargoFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.indRemunCargoFieldSpecified = Value
        End Set
    End Property

End Class
End Namespace
Namespace ns_evtAfastTemp
''' <summary>
''' nrProc, a string, is omitted while Nothing, independent of tpProcSpecified; setting tpProc and
''' its flag without nrProc writes origRetif and tpProc alone.
''' </summary>
<GeneratedCodeAttribute("xsd", "4.8.3928.0"), SerializableAttribute(), _
 DebuggerStepThroughAttribute(), DesignerCategoryAttribute("code"), _
 XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtAfastTemp/v_S_01_00_00")> _
Public Class eSocialEvtAfastTempInfoAfastamentoInfoRetif

    ''' <summary>
    ''' origRetif has no Specified flag and is always emitted, as 0 when unset. tpProc is emitted
    ''' only when tpProcSpecified is True.
    ''' </summary>
    Private origRetifField As Short

    Private tpProcField As Short

    ''' <summary>
    ''' Example: tpProc = 2 with tpProcSpecified left False writes no tpProc at all; set the flag
    ''' True to emit the 2.
    ''' </summary>
    Private tpProcFieldSpecified As Boolean

    Private nrProcField As String

    Public Property origRetif() As Short
        Get
            Return Me.origRetifField
        End Get
        Set(ByVal value As Short)
            Me.origRetifField = Value
        End Set
    End Property

    Public Property tpProc() As Short
        Get
            Return Me.tpProcField
        End Get
        Set(ByVal value As Short)
            Me.tpProcField = Value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property tpProcSpecified() As Boolean
        Get
            Return Me.tpProcFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.tpProcFieldSpecified = Value
        End Set
    End Property

    Public Property nrProc() As String
        Get
            Return Me.nrProcField
        End Get
        Set(ByVal value As String)
            Me.nrProcField = Value
        End Set
    End Property

End Class
End Namespace
Namespace ns_evtAfastTemp
''' <summary>
''' infOnus is a Short without a flag, so a file lacking it and one stating 0 both read back as 0.
''' </summary>
<GeneratedCodeAttribute("xsd", "4.8.3928.0"), SerializableAttribute(), _
 DebuggerStepThroughAttribute(), DesignerCategoryAttribute("code"), _
 XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtAfastTemp/v_S_01_00_00")> _
Public Class eSocialEvtAfastTempInfoAfastamentoIniAfastamentoInfoCessao

    Private cnpjCessField As String

    Private infOnusField As Short

    Public Property cnpjCess() As String
        Get
            Return Me.cnpjCessField
        End Get
        Set(ByVal value As String)
            Me.cnpjCessField = Value
        End Set
    End Property

    Public Property infOnus() As Short
        Get
            Return Me.infOnusField
        End Get
        Set(ByVal value As Short)
            Me.infOnusField = Value
        End Set
    End Property

End Class
End Namespace
Namespace ns_evtAfastTemp
''' <summary>
''' Same shape as infoCessao: a text field that is omitted while Nothing, and a Short that is always
''' written.
''' </summary>
<GeneratedCodeAttribute("xsd", "4.8.3928.0"), SerializableAttribute(), _
 DebuggerStepThroughAttribute(), DesignerCategoryAttribute("code"), _
 XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtAfastTemp/v_S_01_00_00")> _
Public Class eSocialEvtAfastTempInfoAfastamentoIniAfastamentoInfoMandSind

    Private cnpjSindField As String

    Private infOnusRemunField As Short

    Public Property cnpjSind() As String
        Get
            Return Me.cnpjSindField
        End Get
        Set(ByVal value As String)
            Me.cnpjSindField = Value
        End Set
    End Property

    Public Property infOnusRemun() As Short
        Get
            Return Me.infOnusRemunField
        End Get
        Set(ByVal value As Short)
            Me.infOnusRemunField = Value
        End Set
    End Property

End Class
End Namespace
Namespace ns_evtAfastTemp
<GeneratedCodeAttribute("xsd", "4.8.3928.0"), SerializableAttribute(), _
 DebuggerStepThroughAttribute(), DesignerCategoryAttribute("code"), _
 XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtAfastTemp/v_S_01_00_00")> _
Public Class eSocialEvtAfastTempInfoAfastamentoFimAfastamento

    Private dtTermAfastField As Date

    ''' <summary>
    ''' Read from a file, this holds the parsed date; with no fimAfastamento in the file it keeps
    ''' 0001-01-01 from the pre-built instance.
    ''' </summary>
    <XmlElementAttribute(DataType:="date")> _
    Public Property dtTermAfast() As Date
        Get
            Return Me.dtTermAfastField
        End Get
        Set(ByVal value As Date)
            Me.dtTermAfastField = Value
        End Set
    End Property

End Class
End Namespace
Namespace ns_evtAfastTemp
''' <summary>
''' XmlRoot binds the root element name eSocial to the evtAfastTemp namespace, so the serializer
''' rejects a file whose root is in any other namespace; Program builds this type when
''' PegaNomeEvento reports evtAfastTemp.
''' </summary>
<GeneratedCodeAttribute("xsd", "4.8.3928.0"), SerializableAttribute(), _
 DebuggerStepThroughAttribute(), DesignerCategoryAttribute("code"), _
 XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtAfastTemp/v_S_01_00_00"), _
 XmlRootAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtAfastTemp/v_S_01_00_00", IsNullable:=False)> _
Public Class eSocial

    Private evtAfastTempField As eSocialEvtAfastTemp

    ''' <summary>
    ''' Not created in the constructor, unlike evtAfastTemp, so an unsigned file reads back with
    ''' Signature Nothing and writes no Signature element.
    ''' </summary>
    Private signatureField As NS_Signature.SignatureType

    Public Sub New()
        MyBase.New()
        Me.evtAfastTempField = New eSocialEvtAfastTemp()
    End Sub

    Public Property evtAfastTemp() As eSocialEvtAfastTemp
        Get
            Return Me.evtAfastTempField
        End Get
        Set(ByVal value As eSocialEvtAfastTemp)
            Me.evtAfastTempField = Value
        End Set
    End Property

    ''' <summary>
    ''' Declared after evtAfastTemp, so on output the signature follows the event as the root's last
    ''' child, which is where AssinarXML appends one when given the tag eSocial.
    ''' </summary>
    <XmlElementAttribute(Namespace:="http://www.w3.org/2000/09/xmldsig#")> _
    Public Property Signature() As NS_Signature.SignatureType
        Get
            Return Me.signatureField
        End Get
        Set(ByVal value As NS_Signature.SignatureType)
            Me.signatureField = Value
        End Set
    End Property

End Class
End Namespace
Namespace ns_evtAfastTemp
''' <summary>
''' The constructor pre-builds all four groups, so each of them appears as a child element in the
''' output unless its property is set to Nothing.
''' </summary>
<GeneratedCodeAttribute("xsd", "4.8.3928.0"), SerializableAttribute(), _
 DebuggerStepThroughAttribute(), DesignerCategoryAttribute("code"), _
 XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtAfastTemp/v_S_01_00_00")> _
Public Class eSocialEvtAfastTemp

    Private ideEventoField As T_ideEvento_trab

    Private ideEmpregadorField As T_ideEmpregador

    Private ideVinculoField As eSocialEvtAfastTempIdeVinculo

    Private infoAfastamentoField As eSocialEvtAfastTempInfoAfastamento

    ''' <summary>
    ''' Written as an attribute named Id on the evtAfastTemp element, not as a child element, and
    ''' omitted while Nothing.
    ''' </summary>
    Private IdField As String

    Public Sub New()
        MyBase.New()
        ' Untouched, ideEvento, ideEmpregador and ideVinculo come out with their Short fields at 0
        ' and their strings omitted, e.g. tpInsc 0 and no nrInsc.
        Me.ideEventoField = New T_ideEvento_trab()
        Me.ideEmpregadorField = New T_ideEmpregador()
        Me.ideVinculoField = New eSocialEvtAfastTempIdeVinculo()
        Me.infoAfastamentoField = New eSocialEvtAfastTempInfoAfastamento()
    End Sub

    Public Property ideEvento() As T_ideEvento_trab
        Get
            Return Me.ideEventoField
        End Get
        Set(ByVal value As T_ideEvento_trab)
            Me.ideEventoField = Value
        End Set
    End Property

    Public Property ideEmpregador() As T_ideEmpregador
        Get
            Return Me.ideEmpregadorField
        End Get
        Set(ByVal value As T_ideEmpregador)
            Me.ideEmpregadorField = Value
        End Set
    End Property

    Public Property ideVinculo() As eSocialEvtAfastTempIdeVinculo
        Get
            Return Me.ideVinculoField
        End Get
        Set(ByVal value As eSocialEvtAfastTempIdeVinculo)
            Me.ideVinculoField = Value
        End Set
    End Property

    Public Property infoAfastamento() As eSocialEvtAfastTempInfoAfastamento
        Get
            Return Me.infoAfastamentoField
        End Get
        Set(ByVal value As eSocialEvtAfastTempInfoAfastamento)
            Me.infoAfastamentoField = Value
        End Set
    End Property

    <XmlAttributeAttribute(DataType:="ID")> _
    Public Property Id() As String
        Get
            Return Me.IdField
        End Get
        Set(ByVal value As String)
            Me.IdField = Value
        End Set
    End Property

End Class
End Namespace
Namespace ns_evtAfastTemp
''' <summary>
''' Unlike the anonymous groups, this is a named schema type; indRetif, tpAmb and procEmi are Shorts
''' without flags and are always written, as 0 when unset, while nrRecibo and verProc are dropped
''' while Nothing.
''' </summary>
<GeneratedCodeAttribute("xsd", "4.8.3928.0"), SerializableAttribute(), _
 DebuggerStepThroughAttribute(), DesignerCategoryAttribute("code"), _
 XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtAfastTemp/v_S_01_00_00")> _
Public Class T_ideEvento_trab

    Private indRetifField As Short

    ''' <summary>
    ''' Text; Nothing leaves nrRecibo out, which is the state of a freshly built object.
    ''' </summary>
    Private nrReciboField As String

    Private tpAmbField As Short

    Private procEmiField As Short

    Private verProcField As String

    Public Property indRetif() As Short
        Get
            Return Me.indRetifField
        End Get
        Set(ByVal value As Short)
            Me.indRetifField = Value
        End Set
    End Property

    Public Property nrRecibo() As String
        Get
            Return Me.nrReciboField
        End Get
        Set(ByVal value As String)
            Me.nrReciboField = Value
        End Set
    End Property

    Public Property tpAmb() As Short
        Get
            Return Me.tpAmbField
        End Get
        Set(ByVal value As Short)
            Me.tpAmbField = Value
        End Set
    End Property

    Public Property procEmi() As Short
        Get
            Return Me.procEmiField
        End Get
        Set(ByVal value As Short)
            Me.procEmiField = Value
        End Set
    End Property

    Public Property verProc() As String
        Get
            Return Me.verProcField
        End Get
        Set(ByVal value As String)
            Me.verProcField = Value
        End Set
    End Property

End Class
End Namespace
