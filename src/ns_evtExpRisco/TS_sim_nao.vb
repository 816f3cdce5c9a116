' S/N enumeration for the evtExpRisco schema namespace; XmlSerializer reads and writes the member
' names S and N.
Imports System.Xml.Serialization
Imports System.CodeDom.Compiler

Namespace ns_evtExpRisco
<GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
 SerializableAttribute(), _
 XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtExpRisco/v_S_01_00_00")> _
Public Enum TS_sim_nao
    S
    N
End Enum

End Namespace
