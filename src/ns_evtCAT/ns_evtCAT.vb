Namespace ns_evtCAT

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtCAT/v_S_01_00_00")> _
    Partial Public Class T_ideVinculo_sst
        ''' <summary>
        ''' A named (non-anonymous) type in the evtCAT namespace. Its type name is part of the
        ''' schema mapping, so renaming the class changes the serialization contract.
        ''' </summary>
        Private cpfTrabField As String
        ''' <summary>
        ''' Backing store for matricula. As a String it starts as Nothing, so no matricula element
        ''' is written until a value is assigned. Assigning "" instead writes an empty element.
        ''' </summary>
        Private matriculaField As String
        ''' <summary>
        ''' Backing store for codCateg. It starts as Nothing, and a Nothing value leaves the element
        ''' out even though the element is declared as an XML integer.
        ''' </summary>
        Private codCategField As String

        ''' <summary>
        ''' XmlSerializer requires a public parameterless constructor. Removing this constructor, or
        ''' adding one with parameters and no parameterless one, stops the type from serializing.
        ''' </summary>
        Public Sub New()
            ' Calls Object's constructor first. In Visual Basic, any field initializers added to
            ' this class would run right after this call and before the rest of the body.
            MyBase.New()
        End Sub

        ''' <summary>
        ''' The value is stored and written as text, so its digits keep any leading zeros. For
        ''' example, "00012345678" goes out exactly as assigned, where a numeric type would have
        ''' written 12345678.
        ''' </summary>
        Public Property cpfTrab() As String
            Get
                Return cpfTrabField
            End Get
            Set(value As String)
                ' No trimming, formatting or validation happens here, so the assigned text is the
                ' exact text the serializer writes.
                cpfTrabField = value
            End Set
        End Property

        ''' <summary>
        ''' Written after cpfTrab and before codCateg because of declaration order. A Nothing value
        ''' drops only this element and leaves the other two unaffected.
        ''' </summary>
        Public Property matricula() As String
            Get
                Return matriculaField
            End Get
            Set(value As String)
                matriculaField = value
            End Set
        End Property

        ''' <summary>
        ''' The value is a String but is declared as an XML integer. The text is carried without
        ''' numeric conversion, so it must already be a valid integer literal for the schema.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property codCateg() As String
            Get
                ' Returns the stored text unparsed. A caller that needs the code as a number must
                ' parse it, for example with Integer.Parse, and must handle text that is not
                ' numeric.
                Return codCategField
            End Get
            Set(value As String)
                ' Assigning Nothing removes codCateg from the next serialization. Assigning text
                ' such as "101" writes that text as the element content.
                codCategField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtCAT/v_S_01_00_00")> _
    Partial Public Class T_ideEmpregador
        ''' <summary>
        ''' Employer identification type. tpInsc is always written, and an unset value goes out as
        ''' 0.
        ''' </summary>
        Private tpInscField As Short
        ''' <summary>
        ''' Backing store for nrInsc. Unlike tpInsc it is a reference type, so it can be left out of
        ''' the output by staying Nothing.
        ''' </summary>
        Private nrInscField As String

        ''' <summary>
        ''' XmlSerializer creates instances of this type through this public parameterless
        ''' constructor when it reads an ideEmpregador element.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Written as the first child element, before nrInsc. Any Short from -32768 to 32767 is
        ''' accepted and written as decimal text, and nothing here narrows it to the codes the
        ''' schema allows.
        ''' </summary>
        Public Property tpInsc() As Short
            Get
                Return tpInscField
            End Get
            Set(value As Short)
                tpInscField = value
            End Set
        End Property

        ''' <summary>
        ''' Not checked against tpInsc. The two values are set independently, so keeping them
        ''' consistent is left to the caller.
        ''' </summary>
        Public Property nrInsc() As String
            Get
                Return nrInscField
            End Get
            Set(value As String)
                nrInscField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCAT/v_S_01_00_00")> _
    Partial Public Class evtCATCat
        ''' <summary>
        ''' Element type for the accident notice. Properties are written as elements in declaration
        ''' order, and the schema sequence depends on that order.
        ''' </summary>
        Private dtAcidField As Date
        ''' <summary>
        ''' A Short with no Specified partner, so tpAcid is always written. A new instance emits a
        ''' tpAcid element holding 0.
        ''' </summary>
        Private tpAcidField As Short
        ''' <summary>
        ''' Backing text for hrAcid. It starts as Nothing, so the hour element is absent until it is
        ''' set.
        ''' </summary>
        Private hrAcidField As String
        ''' <summary>
        ''' Stored as a String and declared as an XML integer. Its text is written as is.
        ''' </summary>
        Private hrsTrabAntesAcidField As String
        ''' <summary>
        ''' Always written, as tpAcid is, and 0 goes out when the caller never assigns it.
        ''' </summary>
        Private tpCatField As Short
        ''' <summary>
        ''' A String indicator. It is written only when it is not Nothing.
        ''' </summary>
        Private indCatObitoField As String
        ''' <summary>
        ''' dtObito is written only while dtObitoSpecified is True. Assigning a date alone does not
        ''' make it appear.
        ''' </summary>
        Private dtObitoField As Date
        ''' <summary>
        ''' Companion flag for dtObito. The serializer pairs the two by name: the member name
        ''' dtObito followed by "Specified".
        ''' </summary>
        Private dtObitoFieldSpecified As Boolean
        ''' <summary>
        ''' Indicator text. Nothing leaves indComunPolicia out, while empty text writes an empty
        ''' element.
        ''' </summary>
        Private indComunPoliciaField As String
        ''' <summary>
        ''' Backing text for codSitGeradora. It starts as Nothing, so the element is absent from a
        ''' new instance's output.
        ''' </summary>
        Private codSitGeradoraField As String
        ''' <summary>
        ''' A Short with no Specified flag, so iniciatCAT is always written and defaults to 0.
        ''' </summary>
        Private iniciatCATField As Short
        ''' <summary>
        ''' Free text that starts as Nothing, which keeps obsCAT out of the XML until it is
        ''' assigned.
        ''' </summary>
        Private obsCATField As String
        ''' <summary>
        ''' All five child objects start as empty instances, so each is written even when unused.
        ''' This includes catOrigem. To omit one, set it to Nothing.
        ''' </summary>
        Private localAcidenteField As New evtCATCatLocalAcidente
        ''' <summary>
        ''' These children are created when the parent is constructed. Deserializing a document that
        ''' lacks one of these elements therefore still leaves an empty, non-Nothing object in its
        ''' place, and serializing that object again writes the element that was missing.
        ''' </summary>
        Private parteAtingidaField As New evtCATCatParteAtingida
        Private agenteCausadorField As New evtCATCatAgenteCausador
        Private atestadoField As New evtCATCatAtestado
        ''' <summary>
        ''' catOrigem is the last child element. A caller that reads a document without catOrigem
        ''' and writes it back must set this to Nothing, or an empty catOrigem element is added.
        ''' </summary>
        Private catOrigemField As New evtCATCatCatOrigem

        ''' <summary>
        ''' XmlSerializer builds every evtCATCat through this constructor. The field initializers
        ''' above run as part of it, so each instance starts with its five child objects.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' With DataType "date", only the calendar date is written and the time of day is dropped,
        ''' so two Date values on the same day serialize identically.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
         Public Property dtAcid() As Date
            Get
                ' An unassigned value is Date.MinValue, so a new instance writes 0001-01-01 as
                ' dtAcid rather than leaving the element out.
                Return dtAcidField
            End Get
            Set(value As Date)
                dtAcidField = value
            End Set
        End Property

        ''' <summary>
        ''' The getter and setter pass the value through untouched. Codes outside what the schema
        ''' allows are written as they are and are not rejected here.
        ''' </summary>
        Public Property tpAcid() As Short
            Get
                Return tpAcidField
            End Get
            Set(value As Short)
                tpAcidField = value
            End Set
        End Property

        ''' <summary>
        ''' The hour is kept as integer-typed text. It is not converted, so the caller controls its
        ''' exact digits.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
         Public Property hrAcid() As String
            Get
                ' Returns the text exactly as stored, so leading zeros such as "0930" survive. A
                ' numeric property would have written 930.
                Return hrAcidField
            End Get
            Set(value As String)
                hrAcidField = value
            End Set
        End Property

        ''' <summary>
        ''' Nothing omits hrsTrabAntesAcid. Unlike tpAcid, this number-carrying element can
        ''' therefore be absent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property hrsTrabAntesAcid() As String
            Get
                Return hrsTrabAntesAcidField
            End Get
            Set(value As String)
                hrsTrabAntesAcidField = value
            End Set
        End Property

        ''' <summary>
        ''' Always written because a Short has no Specified partner here. Declaration order places
        ''' it after hrsTrabAntesAcid.
        ''' </summary>
        Public Property tpCat() As Short
            Get
                Return tpCatField
            End Get
            Set(value As Short)
                tpCatField = value
            End Set
        End Property

        Public Property indCatObito() As String
            Get
                Return indCatObitoField
            End Get
            Set(value As String)
                ' Assigning Nothing removes the element. Nothing here ties this value to dtObito
                ' or dtObitoSpecified, so the caller keeps the three consistent.
                indCatObitoField = value
            End Set
        End Property

        ''' <summary>
        ''' Same "date" mapping as dtAcid. The time part is discarded.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
         Public Property dtObito() As Date
            Get
                ' Returns the stored value even while dtObitoSpecified is False. The date alone
                ' does not show whether the element was present in a document that was read.
                Return dtObitoField
            End Get
            Set(value As Date)
                ' Setting the date leaves dtObitoSpecified unchanged. A Date cannot be Nothing:
                ' assigning Nothing stores Date.MinValue, which is written as 0001-01-01 if the
                ' flag stays True, so clearing the death date means setting dtObitoSpecified to
                ' False.
                dtObitoField = value
            End Set
        End Property

        ''' <summary>
        ''' False by default. It must be set True along with dtObito for the death date to reach the
        ''' XML. When deserializing, it becomes True only if the element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dtObitoSpecified() As Boolean
            Get
                Return dtObitoFieldSpecified
            End Get
            Set(value As Boolean)
                ' Setting True without assigning a date writes 0001-01-01 as dtObito, because the
                ' field still holds Date.MinValue.
                dtObitoFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' A String with no Specified flag. Leaving it as Nothing is the only way to keep the
        ''' element out.
        ''' </summary>
        Public Property indComunPolicia() As String
            Get
                Return indComunPoliciaField
            End Get
            Set(value As String)
                indComunPoliciaField = value
            End Set
        End Property

        ''' <summary>
        ''' Integer-typed String. A value that is not an integer literal is written unchanged and is
        ''' not rejected here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
         Public Property codSitGeradora() As String
            Get
                ' Returns the raw text. A caller that needs the code as a number must parse it and
                ' handle text that is not numeric.
                Return codSitGeradoraField
            End Get
            Set(value As String)
                codSitGeradoraField = value
            End Set
        End Property

        ''' <summary>
        ''' A Short with no Specified flag, so it is always written after codSitGeradora, as 0 when
        ''' unset.
        ''' </summary>
        Public Property iniciatCAT() As Short
            Get
                Return iniciatCATField
            End Get
            Set(value As Short)
                iniciatCATField = value
            End Set
        End Property

        ''' <summary>
        ''' The XML writer escapes special characters in the text. For example, "A &amp; B" is
        ''' written as A &amp;amp; B and reads back as "A &amp; B".
        ''' </summary>
        Public Property obsCAT() As String
            Get
                Return obsCATField
            End Get
            Set(value As String)
                obsCATField = value
            End Set
        End Property

        ''' <summary>
        ''' Assigning Nothing drops the localAcidente element. The getter then returns Nothing, so
        ''' code that reads localAcidente.tpLocal must check for Nothing first.
        ''' </summary>
        Public Property localAcidente() As evtCATCatLocalAcidente
            Get
                Return localAcidenteField
            End Get
            Set(value As evtCATCatLocalAcidente)
                localAcidenteField = value
            End Set
        End Property

        ''' <summary>
        ''' Follows the same pattern as localAcidente. The eager instance is written unless it is
        ''' replaced with Nothing, and after reading it holds either the parsed element or the
        ''' original empty object.
        ''' </summary>
        Public Property parteAtingida() As evtCATCatParteAtingida
            Get
                Return parteAtingidaField
            End Get
            Set(value As evtCATCatParteAtingida)
                parteAtingidaField = value
            End Set
        End Property

        ''' <summary>
        ''' An untouched instance writes an empty agenteCausador element, because its only field,
        ''' codAgntCausador, starts as Nothing.
        ''' </summary>
        Public Property agenteCausador() As evtCATCatAgenteCausador
            Get
                Return agenteCausadorField
            End Get
            Set(value As evtCATCatAgenteCausador)
                agenteCausadorField = value
            End Set
        End Property

        ''' <summary>
        ''' The empty default still writes an atestado element. Inside it, dtAtendimento goes out as
        ''' 0001-01-01 and emitente carries ideOC 0, because those value-typed and eager members are
        ''' always written.
        ''' </summary>
        Public Property atestado() As evtCATCatAtestado
            Get
                Return atestadoField
            End Get
            Set(value As evtCATCatAtestado)
                atestadoField = value
            End Set
        End Property

        ''' <summary>
        ''' The setter stores the reference itself. An object shared between two evtCATCat instances
        ''' is written in both, and edits made through one show in the other.
        ''' </summary>
        Public Property catOrigem() As evtCATCatCatOrigem
            Get
                Return catOrigemField
            End Get
            Set(value As evtCATCatCatOrigem)
                catOrigemField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCAT/v_S_01_00_00")> _
    Partial Public Class evtCATCatLocalAcidente
        ''' <summary>
        ''' Element type for the accident location. All address parts except tpLocal are Strings and
        ''' are left out when Nothing.
        ''' </summary>
        Private tpLocalField As Short
        ''' <summary>
        ''' Text for dscLocal. Nothing omits the element, and no length is enforced here.
        ''' </summary>
        Private dscLocalField As String
        ''' <summary>
        ''' tpLograd is a String, unlike tpLocal, so it can be left out by keeping it Nothing.
        ''' </summary>
        Private tpLogradField As String
        Private dscLogradField As String
        ''' <summary>
        ''' nrLograd is kept as text, so values with letters or leading zeros go out unchanged.
        ''' </summary>
        Private nrLogradField As String
        Private complementoField As String
        Private bairroField As String
        ''' <summary>
        ''' cep is text, so leading zeros are kept. For example, "00012345" is written as is rather
        ''' than as 12345.
        ''' </summary>
        Private cepField As String
        ''' <summary>
        ''' Backing text for the integer-typed codMunic. It starts as Nothing, so the element is
        ''' absent until set.
        ''' </summary>
        Private codMunicField As String
        ''' <summary>
        ''' uf holds text yet has a Specified partner, so both uf and ufSpecified decide whether it
        ''' appears.
        ''' </summary>
        Private ufField As String
        ''' <summary>
        ''' The flag pairs with a String. uf is written only while this is True, even when uf holds
        ''' text.
        ''' </summary>
        Private ufFieldSpecified As Boolean
        ''' <summary>
        ''' pais has no Specified flag. It is written after the uf position whenever it is not
        ''' Nothing, whether or not uf itself is written.
        ''' </summary>
        Private paisField As String
        ''' <summary>
        ''' codPostal is plain text. Nothing omits it.
        ''' </summary>
        Private codPostalField As String
        ''' <summary>
        ''' Created eagerly, so ideLocalAcid is always written unless it is set to Nothing.
        ''' </summary>
        Private ideLocalAcidField As New evtCATCatLocalAcidenteIdeLocalAcid

        ''' <summary>
        ''' First child element of localAcidente. Being a Short, it is always written, as 0 when
        ''' unset.
        ''' </summary>
        Public Property tpLocal() As Short
            Get
                Return tpLocalField
            End Get
            Set(value As Short)
                tpLocalField = value
            End Set
        End Property

        Public Property dscLocal() As String
            Get
                Return dscLocalField
            End Get
            Set(value As String)
                dscLocalField = value
            End Set
        End Property

        Public Property tpLograd() As String
            Get
                Return tpLogradField
            End Get
            Set(value As String)
                tpLogradField = value
            End Set
        End Property

        Public Property dscLograd() As String
            Get
                Return dscLogradField
            End Get
            Set(value As String)
                dscLogradField = value
            End Set
        End Property

        Public Property nrLograd() As String
            Get
                Return nrLogradField
            End Get
            Set(value As String)
                nrLogradField = value
            End Set
        End Property

        Public Property complemento() As String
            Get
                Return complementoField
            End Get
            Set(value As String)
                complementoField = value
            End Set
        End Property

        Public Property bairro() As String
            Get
                Return bairroField
            End Get
            Set(value As String)
                bairroField = value
            End Set
        End Property

        Public Property cep() As String
            Get
                Return cepField
            End Get
            Set(value As String)
                cepField = value
            End Set
        End Property

        ''' <summary>
        ''' Integer-typed String. The text is carried without conversion.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
         Public Property codMunic() As String
            Get
                ' Returns the raw text. Callers that need a numeric code must parse it themselves.
                Return codMunicField
            End Get
            Set(value As String)
                codMunicField = value
            End Set
        End Property

        Public Property uf() As String
            Get
                Return ufField
            End Get
            Set(value As String)
                ' Assigning uf does not set ufSpecified. While the flag is False, the assigned
                ' value is dropped from the output.
                ufField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer still reads the flag by
        ''' its name, ufSpecified, to decide whether uf is written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ufSpecified() As Boolean
            Get
                Return ufFieldSpecified
            End Get
            Set(value As Boolean)
                ' During deserialization the serializer sets this True only when it finds a uf
                ' element. Otherwise it stays False.
                ufFieldSpecified = value
            End Set
        End Property

        Public Property pais() As String
            Get
                Return paisField
            End Get
            Set(value As String)
                paisField = value
            End Set
        End Property

        ''' <summary>
        ''' The last text member, written just before ideLocalAcid when not Nothing.
        ''' </summary>
        Public Property codPostal() As String
            Get
                Return codPostalField
            End Get
            Set(value As String)
                codPostalField = value
            End Set
        End Property

        ''' <summary>
        ''' The last child element of localAcidente. An empty instance still writes tpInsc 0 inside
        ''' it, because tpInsc is a Short.
        ''' </summary>
        Public Property ideLocalAcid() As evtCATCatLocalAcidenteIdeLocalAcid
            Get
                Return ideLocalAcidField
            End Get
            Set(value As evtCATCatLocalAcidenteIdeLocalAcid)
                ideLocalAcidField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCAT/v_S_01_00_00")> _
    Partial Public Class evtCATCatAtestado
        ''' <summary>
        ''' Element type for the medical certificate. dtAtendimento has no Specified flag and is
        ''' always written as a date only, without the time.
        ''' </summary>
        Private dtAtendimentoField As Date
        ''' <summary>
        ''' Integer-typed String. The caller supplies digits that are valid as an integer.
        ''' </summary>
        Private hrAtendimentoField As String
        ''' <summary>
        ''' Indicator text. Nothing omits indInternacao, while an empty string writes an empty
        ''' element.
        ''' </summary>
        Private indInternacaoField As String
        ''' <summary>
        ''' Integer-typed String. A value of Nothing leaves the element out.
        ''' </summary>
        Private durTratField As String
        ''' <summary>
        ''' indAfast is text with no Specified flag. Leaving it as Nothing keeps it out.
        ''' </summary>
        Private indAfastField As String
        ''' <summary>
        ''' Integer-typed String, although the name suggests a description. The text is written
        ''' unchanged.
        ''' </summary>
        Private dscLesaoField As String
        ''' <summary>
        ''' Plain string content, unlike dscLesao just before it, which is integer-typed.
        ''' </summary>
        Private dscCompLesaoField As String
        Private diagProvavelField As String
        ''' <summary>
        ''' codCID is held as text with no case or format normalization.
        ''' </summary>
        Private codCIDField As String
        ''' <summary>
        ''' Free text written near the end of atestado, just before emitente.
        ''' </summary>
        Private observacaoField As String
        ''' <summary>
        ''' Created eagerly, so the emitente element is written even when empty.
        ''' </summary>
        Private emitenteField As New evtCATCatAtestadoEmitente

        ''' <summary>
        ''' An unassigned value writes 0001-01-01, because a Date defaults to Date.MinValue.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
         Public Property dtAtendimento() As Date
            Get
                Return Me.dtAtendimentoField
            End Get
            Set(value As Date)
                Me.dtAtendimentoField = value
            End Set
        End Property

        ''' <summary>
        ''' Nothing omits hrAtendimento, even though dtAtendimento before it is always present.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
         Public Property hrAtendimento() As String
            Get
                Return Me.hrAtendimentoField
            End Get
            Set(value As String)
                Me.hrAtendimentoField = value
            End Set
        End Property

        '''<remarks/>
        Public Property indInternacao() As String
            Get
                Return Me.indInternacaoField
            End Get
            Set(value As String)
                Me.indInternacaoField = value
            End Set
        End Property

        ''' <summary>
        ''' The integer-typed text is not parsed, so "30" and "030" are each written exactly as
        ''' given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
         Public Property durTrat() As String
            Get
                Return Me.durTratField
            End Get
            Set(value As String)
                Me.durTratField = value
            End Set
        End Property

        '''<remarks/>
        Public Property indAfast() As String
            Get
                Return Me.indAfastField
            End Get
            Set(value As String)
                Me.indAfastField = value
            End Set
        End Property

        ''' <summary>
        ''' Written after indAfast. The integer mapping applies only to this element's content, not
        ''' to its neighbours.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
         Public Property dscLesao() As String
            Get
                Return Me.dscLesaoField
            End Get
            Set(value As String)
                Me.dscLesaoField = value
            End Set
        End Property

        '''<remarks/>
        Public Property dscCompLesao() As String
            Get
                Return Me.dscCompLesaoField
            End Get
            Set(value As String)
                Me.dscCompLesaoField = value
            End Set
        End Property

        '''<remarks/>
        Public Property diagProvavel() As String
            Get
                ' Free text. Nothing omits diagProvavel.
                Return Me.diagProvavelField
            End Get
            Set(value As String)
                Me.diagProvavelField = value
            End Set
        End Property

        '''<remarks/>
        Public Property codCID() As String
            Get
                Return Me.codCIDField
            End Get
            Set(value As String)
                Me.codCIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property observacao() As String
            Get
                ' The writer escapes special XML characters in the text, so no manual escaping is
                ' needed before assignment.
                Return Me.observacaoField
            End Get
            Set(value As String)
                Me.observacaoField = value
            End Set
        End Property

        '''<remarks/>
        Public Property emitente() As evtCATCatAtestadoEmitente
            Get
                ' Can return Nothing if a caller assigned Nothing, so code that reads
                ' emitente.nmEmit must check for Nothing first.
                Return Me.emitenteField
            End Get
            Set(value As evtCATCatAtestadoEmitente)
                Me.emitenteField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCAT/v_S_01_00_00")> _
    Partial Public Class evtCATCatAtestadoEmitente
        ''' <summary>
        ''' Element type for the certificate issuer. ideOC is a Short and is always written, going
        ''' out as 0 when unset. The Strings are written only when not Nothing.
        ''' </summary>
        Private nmEmitField As String
        ''' <summary>
        ''' A Short, so it is written even when nmEmit before it is Nothing.
        ''' </summary>
        Private ideOCField As Short
        ''' <summary>
        ''' nrOC is text, so leading zeros are preserved.
        ''' </summary>
        Private nrOCField As String
        ''' <summary>
        ''' ufOC has no Specified partner, unlike uf in evtCATCatLocalAcidente, so Nothing alone
        ''' controls whether it is written.
        ''' </summary>
        Private ufOCField As String

        '''<remarks/>
        Public Property nmEmit() As String
            Get
                Return Me.nmEmitField
            End Get
            Set(value As String)
                Me.nmEmitField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ideOC() As Short
            Get
                Return Me.ideOCField
            End Get
            Set(value As Short)
                Me.ideOCField = value
            End Set
        End Property

        '''<remarks/>
        Public Property nrOC() As String
            Get
                Return Me.nrOCField
            End Get
            Set(value As String)
                Me.nrOCField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ufOC() As String
            Get
                Return Me.ufOCField
            End Get
            Set(value As String)
                Me.ufOCField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCAT/v_S_01_00_00")> _
    Partial Public Class evtCATCatLocalAcidenteIdeLocalAcid
        ''' <summary>
        ''' This tpInsc is a separate member from T_ideEmpregador.tpInsc, and values are not shared
        ''' or copied between them. A new instance writes 0.
        ''' </summary>
        Private tpInscField As Short
        ''' <summary>
        ''' nrInsc text. Nothing omits it, and nothing checks it against tpInsc.
        ''' </summary>
        Private nrInscField As String

        '''<remarks/>
        Public Property tpInsc() As Short
            Get
                Return Me.tpInscField
            End Get
            Set(value As Short)
                Me.tpInscField = value
            End Set
        End Property

        '''<remarks/>
        Public Property nrInsc() As String
            Get
                Return Me.nrInscField
            End Get
            Set(value As String)
                Me.nrInscField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCAT/v_S_01_00_00")> _
    Partial Public Class evtCATCatParteAtingida
        ''' <summary>
        ''' Backing text for the integer-typed codParteAting. It starts as Nothing.
        ''' </summary>
        Private codParteAtingField As String
        ''' <summary>
        ''' A Short with no Specified flag, so lateralidade is always written, as 0 when unset.
        ''' </summary>
        Private lateralidadeField As Short

        ''' <summary>
        ''' Written before lateralidade. A Nothing value leaves parteAtingida holding only
        ''' lateralidade.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
         Public Property codParteAting() As String
            Get
                Return Me.codParteAtingField
            End Get
            Set(value As String)
                Me.codParteAtingField = value
            End Set
        End Property

        '''<remarks/>
        Public Property lateralidade() As Short
            Get
                Return Me.lateralidadeField
            End Get
            Set(value As Short)
                Me.lateralidadeField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCAT/v_S_01_00_00")> _
    Partial Public Class evtCATCatAgenteCausador
        ''' <summary>
        ''' The only member of agenteCausador. While it is Nothing the parent writes an empty
        ''' agenteCausador element.
        ''' </summary>
        Private codAgntCausadorField As String

        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
         Public Property codAgntCausador() As String
            Get
                Return Me.codAgntCausadorField
            End Get
            Set(value As String)
                Me.codAgntCausadorField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCAT/v_S_01_00_00")> _
    Partial Public Class evtCATCatCatOrigem
        ''' <summary>
        ''' The only member of catOrigem. While it is Nothing an empty catOrigem element is written
        ''' unless the parent's catOrigem is set to Nothing.
        ''' </summary>
        Private nrRecCatOrigField As String

        '''<remarks/>
        Public Property nrRecCatOrig() As String
            Get
                Return Me.nrRecCatOrigField
            End Get
            Set(value As String)
                Me.nrRecCatOrigField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCAT/v_S_01_00_00"), _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtCAT/v_S_01_00_00", IsNullable:=False)> _
    Partial Public Class eSocial
        ''' <summary>
        ''' XmlRoot makes eSocial the document element in the event namespace. Deserializing a
        ''' document whose root is in another namespace makes XmlSerializer throw
        ''' InvalidOperationException. The eager evtCAT means a new eSocial already holds an event
        ''' with its four children.
        ''' </summary>
        Private evtCATField As New evtCAT
        ''' <summary>
        ''' Signature starts as Nothing, so a newly built document has no Signature element until
        ''' one is assigned.
        ''' </summary>
        Private signatureField As NS_Signature.SignatureType

        '''<remarks/>
        Public Property evtCAT() As evtCAT
            Get
                ' evtCAT is written first, before Signature.
                Return Me.evtCATField
            End Get
            Set(value As evtCAT)
                Me.evtCATField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.w3.org/2000/09/xmldsig#")> _
        Public Property Signature() As NS_Signature.SignatureType
            Get
                ' The element goes into the xmldsig namespace named on the attribute above, not
                ' into the event namespace.
                Return Me.signatureField
            End Get
            Set(value As NS_Signature.SignatureType)
                ' The signature object is stored as given. Later changes to evtCAT content do not
                ' update it.
                Me.signatureField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCAT/v_S_01_00_00")> _
    Partial Public Class evtCAT
        ''' <summary>
        ''' Children are written in the order ideEvento, ideEmpregador, ideVinculo, cat, and all
        ''' four are created eagerly, so all four appear unless set to Nothing.
        ''' </summary>
        Private ideEventoField As New T_ideEvento_trab
        ''' <summary>
        ''' This is the ns_evtCAT T_ideEmpregador. The class of the same name in ns_evtExpRisco is a
        ''' different type and cannot be assigned here.
        ''' </summary>
        Private ideEmpregadorField As New T_ideEmpregador
        Private ideVinculoField As New T_ideVinculo_sst
        Private catField As New evtCATCat
        ''' <summary>
        ''' Id is written as an attribute of evtCAT and is placed on the start tag whatever its
        ''' declaration position. It starts as Nothing, which omits the attribute.
        ''' </summary>
        Private IdField As String

        '''<remarks/>
        Public Property ideEvento() As T_ideEvento_trab
            Get
                Return Me.ideEventoField
            End Get
            Set(value As T_ideEvento_trab)
                Me.ideEventoField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ideEmpregador() As T_ideEmpregador
            Get
                Return Me.ideEmpregadorField
            End Get
            Set(value As T_ideEmpregador)
                Me.ideEmpregadorField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ideVinculo() As T_ideVinculo_sst
            Get
                Return Me.ideVinculoField
            End Get
            Set(value As T_ideVinculo_sst)
                Me.ideVinculoField = value
            End Set
        End Property

        '''<remarks/>
        Public Property cat() As evtCATCat
            Get
                Return Me.catField
            End Get
            Set(value As evtCATCat)
                Me.catField = value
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
            Set(value As String)
                Me.IdField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtCAT/v_S_01_00_00")> _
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
        ''' verProc text is the last child of ideEvento. Nothing omits it.
        ''' </summary>
        Private verProcField As String

        '''<remarks/>
        Public Property indRetif() As Short
            Get
                Return Me.indRetifField
            End Get
            Set(value As Short)
                Me.indRetifField = value
            End Set
        End Property

        '''<remarks/>
        Public Property nrRecibo() As String
            Get
                Return Me.nrReciboField
            End Get
            Set(value As String)
                Me.nrReciboField = value
            End Set
        End Property

        '''<remarks/>
        Public Property tpAmb() As Short
            Get
                Return Me.tpAmbField
            End Get
            Set(value As Short)
                Me.tpAmbField = value
            End Set
        End Property

        '''<remarks/>
        Public Property procEmi() As Short
            Get
                Return Me.procEmiField
            End Get
            Set(value As Short)
                Me.procEmiField = value
            End Set
        End Property

        '''<remarks/>
        Public Property verProc() As String
            Get
                Return Me.verProcField
            End Get
            Set(value As String)
                Me.verProcField = value
            End Set
        End Property
    End Class
End Namespace
