' Two-value enumeration, S and N, that XmlSerializer writes as that literal text under the
' evtAfastTemp schema namespace.
Imports System.Xml.Serialization
Imports System.CodeDom.Compiler

Namespace ns_evtAfastTemp
<GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
 SerializableAttribute(), _
 XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtAfastTemp/v_S_01_00_00")> _
 Public Enum TS_sim_nao
    S
    N
End Enum

End Namespace
