Namespace ns_evtExpRisco

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtExpRisco/v_S_01_00_00")> _
    Partial Public Class eSocialEvtExpRiscoInfoExpRiscoAgNoc

        ''' <summary>
        ''' Element type for one harmful agent. Its properties are written as child elements in the
        ''' order they are declared here. Moving a property changes the element order in the XML.
        ''' </summary>
        Private codAgNocField As String

        ''' <summary>
        ''' Description text. Nothing omits dscAgNoc, while an empty string writes an empty element.
        ''' </summary>
        Private dscAgNocField As String

        ''' <summary>
        ''' This is a value type with no Specified flag. It is always written, and an unset value
        ''' goes out as 0.
        ''' </summary>
        Private tpAvalField As Short

        ''' <summary>
        ''' Written only while intConcSpecified is True. XmlSerializer formats a Double with
        ''' invariant culture, so 0.5 is written as "0.5" even when the current culture uses a
        ''' decimal comma.
        ''' </summary>
        Private intConcField As Double

        ''' <summary>
        ''' False by default. Assigning intConc does not change this flag, so the caller must set
        ''' both or the element is left out. When deserializing, it becomes True only if the element
        ''' was present.
        ''' </summary>
        Private intConcFieldSpecified As Boolean

        ''' <summary>
        ''' Like intConc, written with invariant culture when limTolSpecified is True. For example,
        ''' 85 becomes "85" and 0.1 becomes "0.1".
        ''' </summary>
        Private limTolField As Double

        ''' <summary>
        ''' Same pairing as intConcSpecified, for limTol.
        ''' </summary>
        Private limTolFieldSpecified As Boolean

        ''' <summary>
        ''' Unit code held as a Short, so without its flag there would be no way to leave it out.
        ''' </summary>
        Private unMedField As Short

        ''' <summary>
        ''' Same pairing, for unMed. Without it, an unset unit would go out as 0.
        ''' </summary>
        Private unMedFieldSpecified As Boolean

        ''' <summary>
        ''' Text for tecMedicao. Nothing omits it, and it is written after unMed.
        ''' </summary>
        Private tecMedicaoField As String

        ''' <summary>
        ''' The field starts with an empty instance, so epcEpi is written even if nothing is filled
        ''' in. It is left out only when set to Nothing.
        ''' </summary>
        Private epcEpiField As New eSocialEvtExpRiscoInfoExpRiscoAgNocEpcEpi

        '''<remarks/>
        Public Property codAgNoc() As String
            Get
                Return Me.codAgNocField
            End Get
            Set(ByVal value As String)
                Me.codAgNocField = value
            End Set
        End Property

        '''<remarks/>
        Public Property dscAgNoc() As String
            Get
                Return Me.dscAgNocField
            End Get
            Set(ByVal value As String)
                Me.dscAgNocField = value
            End Set
        End Property

        '''<remarks/>
        Public Property tpAval() As Short
            Get
                ' Returns 0 for a new instance, the value that would be written if the caller
                ' never sets it.
                Return Me.tpAvalField
            End Get
            Set(ByVal value As Short)
                Me.tpAvalField = value
            End Set
        End Property

        '''<remarks/>
        Public Property intConc() As Double
            Get
                ' Returns the stored value regardless of intConcSpecified. A deserialized agent
                ' without intConc returns 0 with the flag False.
                Return Me.intConcField
            End Get
            Set(ByVal value As Double)
                ' Does not touch intConcSpecified. Assigning 2.5 and setting intConcSpecified to
                ' True writes 2.5 as intConc, while assigning 2.5 alone writes nothing.
                Me.intConcField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property intConcSpecified() As Boolean
            Get
                Return Me.intConcFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Setting True with no value assigned writes 0 for intConc.
                Me.intConcFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property limTol() As Double
            Get
                Return Me.limTolField
            End Get
            Set(ByVal value As Double)
                ' Like the intConc setter, this leaves limTolSpecified unchanged, so both must be
                ' set.
                Me.limTolField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property limTolSpecified() As Boolean
            Get
                Return Me.limTolFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' The serializer sets this True only when a limTol element was read.
                Me.limTolFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property unMed() As Short
            Get
                Return Me.unMedField
            End Get
            Set(ByVal value As Short)
                ' Assigning a unit does not set unMedSpecified. With the flag False, the unit is
                ' dropped from the output.
                Me.unMedField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property unMedSpecified() As Boolean
            Get
                Return Me.unMedFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Setting True without assigning unMed writes 0 as the unit.
                Me.unMedFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property tecMedicao() As String
            Get
                Return Me.tecMedicaoField
            End Get
            Set(ByVal value As String)
                Me.tecMedicaoField = value
            End Set
        End Property

        '''<remarks/>
        Public Property epcEpi() As eSocialEvtExpRiscoInfoExpRiscoAgNocEpcEpi
            Get
                ' Can return Nothing after a caller assigns Nothing, so code reading
                ' epcEpi.utilizEPC must check for Nothing first.
                Return Me.epcEpiField
            End Get
            Set(ByVal value As eSocialEvtExpRiscoInfoExpRiscoAgNocEpcEpi)
                ' Stores the reference, so the same epcEpi object shared between agents is written
                ' once under each agent, and edits through one show in all of them.
                Me.epcEpiField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtExpRisco/v_S_01_00_00")> _
    Partial Public Class eSocialEvtExpRiscoInfoExpRiscoAgNocEpcEpi

        ''' <summary>
        ''' Element type for the collective and individual protective equipment of one agent.
        ''' </summary>
        Private utilizEPCField As Short

        ''' <summary>
        ''' Text for eficEpc. It needs eficEpcSpecified as well as a value to be written.
        ''' </summary>
        Private eficEpcField As String

        ''' <summary>
        ''' The flag pairs with a String here. eficEpc is written only while this is True, even when
        ''' it holds text. With the flag False, a value set on eficEpc is silently dropped.
        ''' </summary>
        Private eficEpcFieldSpecified As Boolean

        ''' <summary>
        ''' A Short with no Specified flag, so utilizEPI is always written, as 0 when unset, after
        ''' eficEpc.
        ''' </summary>
        Private utilizEPIField As Short

        ''' <summary>
        ''' Each array item is written as its own &lt;epi&gt; element, with no wrapper element. If
        ''' the array is Nothing or empty, no epi element is written.
        ''' </summary>
        Private epiField As eSocialEvtExpRiscoInfoExpRiscoAgNocEpcEpiEpi()

        ''' <summary>
        ''' Created eagerly, so epiCompl is written even when all its fields are Nothing. Set it to
        ''' Nothing to leave it out.
        ''' </summary>
        Private epiComplField As New eSocialEvtExpRiscoInfoExpRiscoAgNocEpcEpiEpiCompl

        '''<remarks/>
        Public Property utilizEPC() As Short
            Get
                ' Written first inside epcEpi, and always present because it is a Short.
                Return Me.utilizEPCField
            End Get
            Set(ByVal value As Short)
                Me.utilizEPCField = value
            End Set
        End Property

        '''<remarks/>
        Public Property eficEpc() As String
            Get
                Return Me.eficEpcField
            End Get
            Set(ByVal value As String)
                ' Setting eficEpc leaves eficEpcSpecified unchanged. Set both so the value is
                ' written.
                Me.eficEpcField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property eficEpcSpecified() As Boolean
            Get
                Return Me.eficEpcFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Deserialization sets this True only when an eficEpc element was found.
                Me.eficEpcFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property utilizEPI() As Short
            Get
                Return Me.utilizEPIField
            End Get
            Set(ByVal value As Short)
                Me.utilizEPIField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("epi")> _
        Public Property epi() As eSocialEvtExpRiscoInfoExpRiscoAgNocEpcEpiEpi()
            Get
                ' Returns the array itself, not a copy. Changing an item through it changes what
                ' will be written.
                Return Me.epiField
            End Get
            Set(ByVal value As eSocialEvtExpRiscoInfoExpRiscoAgNocEpcEpiEpi())
                ' Stores the caller's array reference, so later changes the caller makes to that
                ' array show up at serialization. Deserialization builds a new array from the epi
                ' elements it reads.
                Me.epiField = value
            End Set
        End Property

        '''<remarks/>
        Public Property epiCompl() As eSocialEvtExpRiscoInfoExpRiscoAgNocEpcEpiEpiCompl
            Get
                Return Me.epiComplField
            End Get
            Set(ByVal value As eSocialEvtExpRiscoInfoExpRiscoAgNocEpcEpiEpiCompl)
                ' Assigning Nothing removes epiCompl from the output. The getter then returns
                ' Nothing.
                Me.epiComplField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtExpRisco/v_S_01_00_00")> _
    Partial Public Class eSocialEvtExpRiscoInfoExpRiscoAgNocEpcEpiEpi

        ''' <summary>
        ''' One piece of equipment. A String left as Nothing is not written at all, while an empty
        ''' String is written as an empty element.
        ''' </summary>
        Private docAvalField As String

        ''' <summary>
        ''' Text for dscEPI. Nothing omits it.
        ''' </summary>
        Private dscEPIField As String

        ''' <summary>
        ''' eficEpi is a String with no Specified flag here, unlike eficEpc in epcEpi, so Nothing
        ''' alone decides whether it is written.
        ''' </summary>
        Private eficEpiField As String

        '''<remarks/>
        Public Property docAval() As String
            Get
                Return Me.docAvalField
            End Get
            Set(ByVal value As String)
                ' No format check on docAval. The assigned text is written unchanged.
                Me.docAvalField = value
            End Set
        End Property

        '''<remarks/>
        Public Property dscEPI() As String
            Get
                Return Me.dscEPIField
            End Get
            Set(ByVal value As String)
                Me.dscEPIField = value
            End Set
        End Property

        '''<remarks/>
        Public Property eficEpi() As String
            Get
                Return Me.eficEpiField
            End Get
            Set(ByVal value As String)
                Me.eficEpiField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtExpRisco/v_S_01_00_00")> _
    Partial Public Class eSocialEvtExpRiscoInfoExpRiscoAgNocEpcEpiEpiCompl

        ''' <summary>
        ''' Each String here is written only when it is not Nothing. No value is checked or
        ''' restricted in this class.
        ''' </summary>
        Private medProtecaoField As String

        ''' <summary>
        ''' Text for condFuncto, written after medProtecao when not Nothing.
        ''' </summary>
        Private condFunctoField As String

        ''' <summary>
        ''' Text for usoInint. Nothing omits it.
        ''' </summary>
        Private usoInintField As String

        ''' <summary>
        ''' Text for przValid. Nothing omits it.
        ''' </summary>
        Private przValidField As String

        ''' <summary>
        ''' Text for periodicTroca. Nothing omits it.
        ''' </summary>
        Private periodicTrocaField As String

        ''' <summary>
        ''' Text for higienizacao, the last child of epiCompl.
        ''' </summary>
        Private higienizacaoField As String

        '''<remarks/>
        Public Property medProtecao() As String
            Get
                ' An eager epiCompl with every value still Nothing writes an empty epiCompl
                ' element.
                Return Me.medProtecaoField
            End Get
            Set(ByVal value As String)
                Me.medProtecaoField = value
            End Set
        End Property

        '''<remarks/>
        Public Property condFuncto() As String
            Get
                Return Me.condFunctoField
            End Get
            Set(ByVal value As String)
                Me.condFunctoField = value
            End Set
        End Property

        '''<remarks/>
        Public Property usoInint() As String
            Get
                Return Me.usoInintField
            End Get
            Set(ByVal value As String)
                Me.usoInintField = value
            End Set
        End Property

        '''<remarks/>
        Public Property przValid() As String
            Get
                Return Me.przValidField
            End Get
            Set(ByVal value As String)
                Me.przValidField = value
            End Set
        End Property

        '''<remarks/>
        Public Property periodicTroca() As String
            Get
                Return Me.periodicTrocaField
            End Get
            Set(ByVal value As String)
                Me.periodicTrocaField = value
            End Set
        End Property

        '''<remarks/>
        Public Property higienizacao() As String
            Get
                Return Me.higienizacaoField
            End Get
            Set(ByVal value As String)
                Me.higienizacaoField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtExpRisco/v_S_01_00_00")> _
    Partial Public Class eSocialEvtExpRiscoInfoExpRiscoRespReg

        ''' <summary>
        ''' Element type for a responsible professional. Only the String members can be left out by
        ''' leaving them as Nothing.
        ''' </summary>
        Private cpfRespField As String

        ''' <summary>
        ''' This is a Short, so it is always written, and 0 goes out when unset.
        ''' </summary>
        Private ideOCField As Short

        ''' <summary>
        ''' Text for dscOC, written after ideOC when not Nothing.
        ''' </summary>
        Private dscOCField As String

        ''' <summary>
        ''' nrOC is text, so leading zeros are preserved.
        ''' </summary>
        Private nrOCField As String

        ''' <summary>
        ''' ufOC has no Specified flag. Nothing alone controls whether it is written.
        ''' </summary>
        Private ufOCField As String

        '''<remarks/>
        Public Property cpfResp() As String
            Get
                Return Me.cpfRespField
            End Get
            Set(ByVal value As String)
                ' No format check on cpfResp. The assigned text is written unchanged.
                Me.cpfRespField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ideOC() As Short
            Get
                Return Me.ideOCField
            End Get
            Set(ByVal value As Short)
                Me.ideOCField = value
            End Set
        End Property

        '''<remarks/>
        Public Property dscOC() As String
            Get
                Return Me.dscOCField
            End Get
            Set(ByVal value As String)
                Me.dscOCField = value
            End Set
        End Property

        '''<remarks/>
        Public Property nrOC() As String
            Get
                Return Me.nrOCField
            End Get
            Set(ByVal value As String)
                Me.nrOCField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ufOC() As String
            Get
                Return Me.ufOCField
            End Get
            Set(ByVal value As String)
                Me.ufOCField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtExpRisco/v_S_01_00_00"), _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtExpRisco/v_S_01_00_00", IsNullable:=False)> _
    Partial Public Class eSocial

        ''' <summary>
        ''' XmlRoot makes eSocial the document element in this event's namespace, which differs from
        ''' the ns_evtCAT root. A document of one event therefore cannot be read with the other's
        ''' serializer. The eager evtExpRisco means a new root already holds an event.
        ''' </summary>
        Private evtExpRiscoField As New eSocialEvtExpRisco

        ''' <summary>
        ''' Starts as Nothing, so no Signature element is written until one is assigned.
        ''' </summary>
        Private signatureField As NS_Signature.SignatureType

        '''<remarks/>
        Public Property evtExpRisco() As eSocialEvtExpRisco
            Get
                Return Me.evtExpRiscoField
            End Get
            Set(ByVal value As eSocialEvtExpRisco)
                ' Assigning Nothing removes the event element and leaves only an optional
                ' Signature under eSocial.
                Me.evtExpRiscoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.w3.org/2000/09/xmldsig#")> _
        Public Property Signature() As NS_Signature.SignatureType
            Get
                ' The element goes into the xmldsig namespace named on the attribute, not into the
                ' event namespace.
                Return Me.signatureField
            End Get
            Set(ByVal value As NS_Signature.SignatureType)
                ' Stored as given. Later changes to evtExpRisco content do not update the stored
                ' signature.
                Me.signatureField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtExpRisco/v_S_01_00_00")> _
    Partial Public Class eSocialEvtExpRisco

        ''' <summary>
        ''' Children are written in the order ideEvento, ideEmpregador, ideVinculo, infoExpRisco.
        ''' All four are created eagerly, so each appears unless set to Nothing.
        ''' </summary>
        Private ideEventoField As New T_ideEvento_trab

        ''' <summary>
        ''' This is the ns_evtExpRisco T_ideEmpregador, distinct from the class of the same name in
        ''' ns_evtCAT. An instance of one cannot be assigned to a property of the other.
        ''' </summary>
        Private ideEmpregadorField As New T_ideEmpregador

        Private ideVinculoField As New T_ideVinculo_sst

        Private infoExpRiscoField As New eSocialEvtExpRiscoInfoExpRisco

        ''' <summary>
        ''' Id is written as an attribute on the start tag whatever its declaration position. It
        ''' starts as Nothing, which omits the attribute.
        ''' </summary>
        Private IdField As String

        '''<remarks/>
        Public Property ideEvento() As T_ideEvento_trab
            Get
                Return Me.ideEventoField
            End Get
            Set(ByVal value As T_ideEvento_trab)
                Me.ideEventoField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ideEmpregador() As T_ideEmpregador
            Get
                Return Me.ideEmpregadorField
            End Get
            Set(ByVal value As T_ideEmpregador)
                Me.ideEmpregadorField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ideVinculo() As T_ideVinculo_sst
            Get
                Return Me.ideVinculoField
            End Get
            Set(ByVal value As T_ideVinculo_sst)
                Me.ideVinculoField = value
            End Set
        End Property

        '''<remarks/>
        Public Property infoExpRisco() As eSocialEvtExpRiscoInfoExpRisco
            Get
                Return Me.infoExpRiscoField
            End Get
            Set(ByVal value As eSocialEvtExpRiscoInfoExpRisco)
                Me.infoExpRiscoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="ID")> _
        Public Property Id() As String
            Get
                ' With DataType ID, the value must be a valid XML ID: text that starts with a
                ' digit or contains spaces does not meet that type.
                Return Me.IdField
            End Get
            Set(ByVal value As String)
                Me.IdField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtExpRisco/v_S_01_00_00")> _
    Partial Public Class T_ideEvento_trab

        ''' <summary>
        ''' A Short with no Specified flag, so indRetif is always written, as 0 when unset.
        ''' </summary>
        Private indRetifField As Short

        ''' <summary>
        ''' nrRecibo is text. Nothing omits it, and nothing here ties it to indRetif.
        ''' </summary>
        Private nrReciboField As String

        ''' <summary>
        ''' Always written. A new instance emits tpAmb 0 unless the caller sets it.
        ''' </summary>
        Private tpAmbField As Short

        ''' <summary>
        ''' Always written like the other Short members, as 0 when unset.
        ''' </summary>
        Private procEmiField As Short

        ''' <summary>
        ''' The last child of ideEvento. Nothing omits it.
        ''' </summary>
        Private verProcField As String

        '''<remarks/>
        Public Property indRetif() As Short
            Get
                Return Me.indRetifField
            End Get
            Set(ByVal value As Short)
                Me.indRetifField = value
            End Set
        End Property

        '''<remarks/>
        Public Property nrRecibo() As String
            Get
                Return Me.nrReciboField
            End Get
            Set(ByVal value As String)
                Me.nrReciboField = value
            End Set
        End Property

        '''<remarks/>
        Public Property tpAmb() As Short
            Get
                Return Me.tpAmbField
            End Get
            Set(ByVal value As Short)
                Me.tpAmbField = value
            End Set
        End Property

        '''<remarks/>
        Public Property procEmi() As Short
            Get
                Return Me.procEmiField
            End Get
            Set(ByVal value As Short)
                Me.procEmiField = value
            End Set
        End Property

        '''<remarks/>
        Public Property verProc() As String
            Get
                Return Me.verProcField
            End Get
            Set(ByVal value As String)
                Me.verProcField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtExpRisco/v_S_01_00_00")> _
    Partial Public Class T_ideEmpregador

        ''' <summary>
        ''' A Short, so tpInsc is always written first, as 0 when unset.
        ''' </summary>
        Private tpInscField As Short

        ''' <summary>
        ''' Text for nrInsc. Nothing omits it, and nothing checks it against tpInsc.
        ''' </summary>
        Private nrInscField As String

        '''<remarks/>
        Public Property tpInsc() As Short
            Get
                Return Me.tpInscField
            End Get
            Set(ByVal value As Short)
                Me.tpInscField = value
            End Set
        End Property

        '''<remarks/>
        Public Property nrInsc() As String
            Get
                Return Me.nrInscField
            End Get
            Set(ByVal value As String)
                Me.nrInscField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtExpRisco/v_S_01_00_00")> _
    Partial Public Class T_ideVinculo_sst

        ''' <summary>
        ''' Kept as text, so digits keep leading zeros. Nothing omits the element.
        ''' </summary>
        Private cpfTrabField As String

        ''' <summary>
        ''' Text for matricula. Nothing omits it, while an empty string writes an empty element.
        ''' </summary>
        Private matriculaField As String

        ''' <summary>
        ''' Backing text for the integer-typed codCateg. It starts as Nothing, so the element is
        ''' absent until set.
        ''' </summary>
        Private codCategField As String

        '''<remarks/>
        Public Property cpfTrab() As String
            Get
                Return Me.cpfTrabField
            End Get
            Set(ByVal value As String)
                Me.cpfTrabField = value
            End Set
        End Property

        '''<remarks/>
        Public Property matricula() As String
            Get
                Return Me.matriculaField
            End Get
            Set(ByVal value As String)
                Me.matriculaField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property codCateg() As String
            Get
                ' Returns the raw text. A caller that needs a number must parse it and handle text
                ' that is not numeric.
                Return Me.codCategField
            End Get
            Set(ByVal value As String)
                Me.codCategField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtExpRisco/v_S_01_00_00")> _
    Partial Public Class eSocialEvtExpRiscoInfoExpRisco

        ''' <summary>
        ''' A Date with no Specified flag, so dtIniCondicao is always written. Unassigned, it goes
        ''' out as 0001-01-01, and only the date part is kept.
        ''' </summary>
        Private dtIniCondicaoField As Date

        ''' <summary>
        ''' Written only while dtFimCondicaoSpecified is True. Assigning a date alone leaves the
        ''' element out.
        ''' </summary>
        Private dtFimCondicaoField As Date

        ''' <summary>
        ''' False by default. Deserialization sets it True only when a dtFimCondicao element was
        ''' read.
        ''' </summary>
        Private dtFimCondicaoFieldSpecified As Boolean

        ''' <summary>
        ''' Starts as Nothing, so no infoAmb element is written until an array is assigned. Each
        ''' item becomes its own infoAmb element with no wrapper.
        ''' </summary>
        Private infoAmbField As eSocialEvtExpRiscoInfoExpRiscoInfoAmb()

        ''' <summary>
        ''' Created eagerly, so infoAtiv is written, possibly empty, between the infoAmb items and
        ''' the agNoc items.
        ''' </summary>
        Private infoAtivField As New eSocialEvtExpRiscoInfoExpRiscoInfoAtiv

        ''' <summary>
        ''' Starts as Nothing. Each agNoc item is written as its own element in array order, after
        ''' infoAtiv.
        ''' </summary>
        Private agNocField As eSocialEvtExpRiscoInfoExpRiscoAgNoc()

        ''' <summary>
        ''' Starts as Nothing. Each respReg item is written as its own element after the agNoc
        ''' items.
        ''' </summary>
        Private respRegField As eSocialEvtExpRiscoInfoExpRiscoRespReg()

        ''' <summary>
        ''' Created eagerly, so an empty obs element closes infoExpRisco unless obs is set to
        ''' Nothing.
        ''' </summary>
        Private obsField As New eSocialEvtExpRiscoInfoExpRiscoObs

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
        Public Property dtIniCondicao() As Date
            Get
                Return Me.dtIniCondicaoField
            End Get
            Set(ByVal value As Date)
                Me.dtIniCondicaoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
        Public Property dtFimCondicao() As Date
            Get
                Return Me.dtFimCondicaoField
            End Get
            Set(ByVal value As Date)
                ' Setting the end date leaves dtFimCondicaoSpecified unchanged. Assigning Nothing
                ' stores Date.MinValue, written as 0001-01-01 if the flag is True.
                Me.dtFimCondicaoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dtFimCondicaoSpecified() As Boolean
            Get
                Return Me.dtFimCondicaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dtFimCondicaoFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("infoAmb")> _
        Public Property infoAmb() As eSocialEvtExpRiscoInfoExpRiscoInfoAmb()
            Get
                Return Me.infoAmbField
            End Get
            Set(ByVal value As eSocialEvtExpRiscoInfoExpRiscoInfoAmb())
                ' Stores the caller's array reference, not a copy. For example, a two-item array
                ' writes two infoAmb elements, and an empty array writes none.
                Me.infoAmbField = value
            End Set
        End Property

        '''<remarks/>
        Public Property infoAtiv() As eSocialEvtExpRiscoInfoExpRiscoInfoAtiv
            Get
                Return Me.infoAtivField
            End Get
            Set(ByVal value As eSocialEvtExpRiscoInfoExpRiscoInfoAtiv)
                Me.infoAtivField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("agNoc")> _
        Public Property agNoc() As eSocialEvtExpRiscoInfoExpRiscoAgNoc()
            Get
                Return Me.agNocField
            End Get
            Set(ByVal value As eSocialEvtExpRiscoInfoExpRiscoAgNoc())
                ' Stores the caller's array reference. The agents are written in the array's
                ' order.
                Me.agNocField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("respReg")> _
        Public Property respReg() As eSocialEvtExpRiscoInfoExpRiscoRespReg()
            Get
                Return Me.respRegField
            End Get
            Set(ByVal value As eSocialEvtExpRiscoInfoExpRiscoRespReg())
                ' Stores the caller's array reference. Nothing and an empty array both produce no
                ' respReg element.
                Me.respRegField = value
            End Set
        End Property

        '''<remarks/>
        Public Property obs() As eSocialEvtExpRiscoInfoExpRiscoObs
            Get
                Return Me.obsField
            End Get
            Set(ByVal value As eSocialEvtExpRiscoInfoExpRiscoObs)
                ' Assigning Nothing drops obs. The getter then returns Nothing, so code reading
                ' obs.obsCompl must check for Nothing first.
                Me.obsField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtExpRisco/v_S_01_00_00")> _
    Partial Public Class eSocialEvtExpRiscoInfoExpRiscoInfoAmb

        ''' <summary>
        ''' A Short with no Specified flag, so localAmb is always written first in each infoAmb, as
        ''' 0 when unset.
        ''' </summary>
        Private localAmbField As Short

        ''' <summary>
        ''' Text for dscSetor. Nothing omits it.
        ''' </summary>
        Private dscSetorField As String

        ''' <summary>
        ''' A separate tpInsc from T_ideEmpregador.tpInsc. It is always written, as 0 when unset.
        ''' </summary>
        Private tpInscField As Short

        ''' <summary>
        ''' Text for nrInsc. Nothing omits it, and nothing checks it against tpInsc.
        ''' </summary>
        Private nrInscField As String

        '''<remarks/>
        Public Property localAmb() As Short
            Get
                Return Me.localAmbField
            End Get
            Set(ByVal value As Short)
                Me.localAmbField = value
            End Set
        End Property

        '''<remarks/>
        Public Property dscSetor() As String
            Get
                Return Me.dscSetorField
            End Get
            Set(ByVal value As String)
                Me.dscSetorField = value
            End Set
        End Property

        '''<remarks/>
        Public Property tpInsc() As Short
            Get
                Return Me.tpInscField
            End Get
            Set(ByVal value As Short)
                Me.tpInscField = value
            End Set
        End Property

        '''<remarks/>
        Public Property nrInsc() As String
            Get
                Return Me.nrInscField
            End Get
            Set(ByVal value As String)
                Me.nrInscField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtExpRisco/v_S_01_00_00")> _
    Partial Public Class eSocialEvtExpRiscoInfoExpRiscoInfoAtiv

        ''' <summary>
        ''' The only member of infoAtiv. While it is Nothing, the eager parent writes an empty
        ''' infoAtiv element.
        ''' </summary>
        Private dscAtivDesField As String

        '''<remarks/>
        Public Property dscAtivDes() As String
            Get
                Return Me.dscAtivDesField
            End Get
            Set(ByVal value As String)
                Me.dscAtivDesField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtExpRisco/v_S_01_00_00")> _
    Partial Public Class eSocialEvtExpRiscoInfoExpRiscoObs

        ''' <summary>
        ''' The only member of obs. While it is Nothing, the eager parent writes an empty obs
        ''' element.
        ''' </summary>
        Private obsComplField As String

        '''<remarks/>
        Public Property obsCompl() As String
            Get
                Return Me.obsComplField
            End Get
            Set(ByVal value As String)
                ' The writer escapes special XML characters in the assigned text, so no manual
                ' escaping is needed.
                Me.obsComplField = value
            End Set
        End Property
    End Class
End Namespace
