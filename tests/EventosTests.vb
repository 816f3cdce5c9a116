''' <summary>
''' Checks that Desserializador reads the eSocial sample files for afastamento, CAT and exposição a
''' risco into their generated classes, field by field, and that it writes an object back to the
''' same XML. Every read goes through Ler, which builds an empty instance, lets Desserializar fill
''' it, and fails the test when the call returns True. The last test shows that True comes with the
''' entidade replaced by an error message. Sample paths come from DesserializadorTests.Dado, and the
''' risco test also passes the agNoc array through TrataArray.
''' </summary>
Public Class EventosTests

    ''' <summary>
    ''' The instance is held as Object because Desserializar may swap it for a String on failure.
    ''' The Assert.False message then shows that text, or an empty string while entidade is still
    ''' the object. The Return converts the Object back to T.
    ''' </summary>
    Friend Shared Function Ler(Of T As New)(caminho As String) As T
        Dim entidade As Object = New T()
        Assert.False(New Desserializador().Desserializar(caminho, entidade), CStr(If(TypeOf entidade Is String, entidade, "")))
        Return entidade
    End Function

    <Fact>
    Public Sub Desserializar_LeOS2230()
        Dim evento = Ler(Of ns_evtAfastTemp.eSocial)(DesserializadorTests.Dado("evtAfastTemp.xml")).evtAfastTemp
        Assert.Equal("ID1112223330000002026121506000000001", evento.Id)
        With evento.ideEvento
            ' Assert.Equal on two arrays compares element by element, so one call checks several
            ' fields in order. The S suffix makes the expected values Short, so both arrays share
            ' one element type.
            Assert.Equal({2S, 2S, 1S}, {.indRetif, .tpAmb, .procEmi})
            Assert.Equal({"1.2.0000000000000000001", "1.0"}, {.nrRecibo, .verProc})
        End With
        Assert.Equal(1S, evento.ideEmpregador.tpInsc)
        Assert.Equal("11222333", evento.ideEmpregador.nrInsc)
        Assert.Equal({"12345678909", "M-001", "101"}, {evento.ideVinculo.cpfTrab, evento.ideVinculo.matricula, evento.ideVinculo.codCateg})
        With evento.infoAfastamento.iniAfastamento
            Assert.Equal(New Date(2026, 3, 5), .dtIniAfast)
            Assert.Equal({"01", "S", "Afastamento por doença"}, {.codMotAfast, .infoMesmoMtv, .observacao})
            ' And, not AndAlso, evaluates all four flags, and any False fails the check. The
            ' Specified flags record that the optional value elements were present in the file.
            Assert.True(.infoMesmoMtvSpecified And .tpAcidTransitoSpecified And .perAquis.dtFimSpecified And .infoMandElet.indRemunCargoSpecified)
            Assert.Equal(2S, .tpAcidTransito)
            Assert.Equal({New Date(2025, 1, 1), New Date(2025, 12, 31)}, {.perAquis.dtInicio, .perAquis.dtFim})
            Assert.Equal({"11222333000181", "44555666000172", "77888999000163", "N"},
                         {.infoCessao.cnpjCess, .infoMandSind.cnpjSind, .infoMandElet.cnpjMandElet, .infoMandElet.indRemunCargo})
            Assert.Equal({3S, 2S}, {.infoCessao.infOnus, .infoMandSind.infOnusRemun})
        End With
        With evento.infoAfastamento.infoRetif
            Assert.Equal({3S, 2S}, {.origRetif, .tpProc})
            Assert.True(.tpProcSpecified)
            Assert.Equal("12345678901234567890", .nrProc)
        End With
        Assert.Equal(New Date(2026, 4, 10), evento.infoAfastamento.fimAfastamento.dtTermAfast)

        ' A file that declares another encoding reads the same, accents included.
        Dim latin1 = Path.GetTempFileName()
        Try
            ' Replace relabels the XML declaration, and Latin1 writes 'ç' as a single byte. The
            ' accent then survives only if the reader follows the declared encoding instead of
            ' assuming UTF-8.
            File.WriteAllText(latin1, File.ReadAllText(DesserializadorTests.Dado("evtAfastTemp.xml")).Replace("UTF-8", "ISO-8859-1"), Text.Encoding.Latin1)
            Assert.Equal("Afastamento por doença", Ler(Of ns_evtAfastTemp.eSocial)(latin1).evtAfastTemp.infoAfastamento.iniAfastamento.observacao)
        Finally
            ' The file already exists once GetTempFileName returns, and Finally removes it even
            ' when the assertion above fails.
            File.Delete(latin1)
        End Try
    End Sub

    <Fact>
    Public Sub Desserializar_LeOS2210()
        Dim evento = Ler(Of ns_evtCAT.eSocial)(DesserializadorTests.Dado("evtCAT.xml")).evtCAT
        Assert.Equal("ID1112223330000002026121506000000002", evento.Id)
        Assert.Equal({1S, 2S, 1S, 1S}, {evento.ideEvento.indRetif, evento.ideEvento.tpAmb, evento.ideEvento.procEmi, evento.ideEmpregador.tpInsc})
        Assert.Equal({"1.2.0000000000000000002", "1.0", "11222333", "12345678909", "M-002", "101"},
                     {evento.ideEvento.nrRecibo, evento.ideEvento.verProc, evento.ideEmpregador.nrInsc,
                      evento.ideVinculo.cpfTrab, evento.ideVinculo.matricula, evento.ideVinculo.codCateg})
        With evento.cat
            Assert.Equal({New Date(2026, 2, 10), New Date(2026, 2, 11)}, {.dtAcid, .dtObito})
            ' The file carries dtObito, so its Specified flag must be set as well as the date
            ' read.
            Assert.True(.dtObitoSpecified)
            Assert.Equal({1S, 2S, 1S}, {.tpAcid, .tpCat, .iniciatCAT})
            Assert.Equal({"1030", "0330", "S", "N", "200004300", "Queda de escada"},
                         {.hrAcid, .hrsTrabAntesAcid, .indCatObito, .indComunPolicia, .codSitGeradora, .obsCAT})
            With .localAcidente
                Assert.Equal({1S, 3S}, {.tpLocal, .ideLocalAcid.tpInsc})
                Assert.True(.ufSpecified)
                Assert.Equal({"Galpão 2", "R", "das Flores", "100", "Fundos", "Centro", "01001000", "3550308", "SP", "105", "12345", "123456789012"},
                             {.dscLocal, .tpLograd, .dscLograd, .nrLograd, .complemento, .bairro, .cep, .codMunic, .uf, .pais, .codPostal, .ideLocalAcid.nrInsc})
            End With
            Assert.Equal({"753030000", "302010300", "1.2.0000000000000000003"},
                         {.parteAtingida.codParteAting, .agenteCausador.codAgntCausador, .catOrigem.nrRecCatOrig})
            Assert.Equal(2S, .parteAtingida.lateralidade)
            With .atestado
                Assert.Equal(New Date(2026, 2, 10), .dtAtendimento)
                Assert.Equal({"1115", "S", "15", "S", "702005000", "Fratura", "Fratura do punho", "S620", "Imobilização"},
                             {.hrAtendimento, .indInternacao, .durTrat, .indAfast, .dscLesao, .dscCompLesao, .diagProvavel, .codCID, .observacao})
                Assert.Equal({"Dra. Ana", "12345", "RJ"}, {.emitente.nmEmit, .emitente.nrOC, .emitente.ufOC})
                Assert.Equal(1S, .emitente.ideOC)
            End With
        End With
    End Sub

    <Fact>
    Public Sub Desserializar_LeOS2240ETrataArrayDosAgentes()
        Dim evento = Ler(Of ns_evtExpRisco.eSocial)(DesserializadorTests.Dado("evtExpRisco.xml")).evtExpRisco
        Assert.Equal("ID1112223330000002026121506000000003", evento.Id)
        Assert.Equal({1S, 2S, 1S, 2S}, {evento.ideEvento.indRetif, evento.ideEvento.tpAmb, evento.ideEvento.procEmi, evento.ideEmpregador.tpInsc})
        Assert.Equal({"1.2.0000000000000000004", "1.0", "12345678901", "98765432100", "M-003", "102"},
                     {evento.ideEvento.nrRecibo, evento.ideEvento.verProc, evento.ideEmpregador.nrInsc,
                      evento.ideVinculo.cpfTrab, evento.ideVinculo.matricula, evento.ideVinculo.codCateg})
        With evento.infoExpRisco
            Assert.Equal({New Date(2026, 1, 2), New Date(2026, 6, 30)}, {.dtIniCondicao, .dtFimCondicao})
            Assert.True(.dtFimCondicaoSpecified)
            ' Assert.Single returns the only element and fails if infoAmb holds none or more than
            ' one.
            Dim amb = Assert.Single(.infoAmb)
            Assert.Equal({1S, 1S}, {amb.localAmb, amb.tpInsc})
            Assert.Equal({"Pintura", "11222333000181", "Pintura de peças", "Sem observações adicionais"},
                         {amb.dscSetor, amb.nrInsc, .infoAtiv.dscAtivDes, .obs.obsCompl})
            Dim resp = Assert.Single(.respReg)
            Assert.Equal({"11122233396", "CREA", "5551", "MG"}, {resp.cpfResp, resp.dscOC, resp.nrOC, resp.ufOC})
            Assert.Equal(4S, resp.ideOC)

            ' agNoc is passed as Object because that is how TrataArray takes it. retorno starts as
            ' Nothing and must come back holding the two agents in file order, as Object elements,
            ' which the next lines cast by assignment.
            Dim agentes As Object = .agNoc
            Dim retorno() As Object = Nothing
            Call New Desserializador().TrataArray(agentes, retorno)
            Assert.Equal(2, retorno.Length)
            Dim primeiro As ns_evtExpRisco.eSocialEvtExpRiscoInfoExpRiscoAgNoc = retorno(0)
            With primeiro
                Assert.Equal({"01.01.001", "Tolueno", "NHO 07"}, {.codAgNoc, .dscAgNoc, .tecMedicao})
                Assert.Equal({1S, 3S}, {.tpAval, .unMed})
                Assert.Equal({0.5, 1.25}, {.intConc, .limTol})
                Assert.True(.intConcSpecified And .limTolSpecified And .unMedSpecified And .epcEpi.eficEpcSpecified)
                Assert.Equal({2S, 2S}, {.epcEpi.utilizEPC, .epcEpi.utilizEPI})
                Dim epi = Assert.Single(.epcEpi.epi)
                Assert.Equal({"S", "CA 1234", "Máscara", "S"}, {.epcEpi.eficEpc, epi.docAval, epi.dscEPI, epi.eficEpi})
                With .epcEpi.epiCompl
                    Assert.Equal({"S", "S", "N", "S", "S", "N"}, {.medProtecao, .condFuncto, .usoInint, .przValid, .periodicTroca, .higienizacao})
                End With
            End With
            Dim segundo As ns_evtExpRisco.eSocialEvtExpRiscoInfoExpRiscoAgNoc = retorno(1)
            Assert.Equal("02.01.001", segundo.codAgNoc)
            ' The second agent has no intConc, so its flag stays False and the value is not to be
            ' read.
            Assert.False(segundo.intConcSpecified)
            ' Select projects each EPI to its docAval, so both entries are checked in file order.
            Assert.Equal({"CA 5678", "CA 9012"}, segundo.epcEpi.epi.Select(Function(e) e.docAval))
        End With
    End Sub

    <Fact>
    Public Sub Serializar_EscreveDeVoltaOQueFoiLido()
        Dim lido = Ler(Of ns_evtAfastTemp.eSocial)(DesserializadorTests.Dado("evtAfastTemp.xml"))
        ' The result is read through OuterXml and reparsed as an XDocument, so that both sides are
        ' compared with the same API.
        Dim escrito = New Desserializador().Serializar(Of ns_evtAfastTemp.eSocial)(lido)
        Dim original = XDocument.Load(DesserializadorTests.Dado("evtAfastTemp.xml"))
        Dim lidoDeVolta = XDocument.Parse(escrito.OuterXml)
        ' The serializer adds the xsi and xsd prefixes; everything else must match the file.
        lidoDeVolta.Root.Attributes().Where(Function(a) a.Name.Namespace = XNamespace.Xmlns).Remove()
        ' Load and Parse drop insignificant whitespace, and ToString reindents both trees. Layout
        ' differences in the file therefore do not count, but names, values, element order and the
        ' remaining attributes must all match.
        Assert.Equal(original.Root.ToString(), lidoDeVolta.Root.ToString())
    End Sub

    <Fact>
    Public Sub Desserializar_DeOutroEventoDevolveTrueEAMensagem()
        ' Declared as Object so that Desserializar can replace it with the message string.
        Dim entidade As Object = New ns_evtAfastTemp.eSocial()
        ' The file holds an evtCAT, which does not fit the afastamento class, so the call reports
        ' failure by returning True.
        Assert.True(New Desserializador().Desserializar(DesserializadorTests.Dado("evtCAT.xml"), entidade))
        ' The text is compared exactly, spelling included, so any change to the message must be
        ' made here too.
        Assert.Equal("Não foi possível desserealizar o arquivo XML", CStr(entidade))
    End Sub

End Class
