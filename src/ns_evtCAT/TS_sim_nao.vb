' The same S/N enumeration, kept as a separate type so that XmlSerializer places it in the evtCAT
' schema namespace.
Imports System.Xml.Serialization
Imports System.CodeDom.Compiler


Namespace ns_evtCAT
<GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
 SerializableAttribute(), _
 XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtCAT/v_S_01_00_00")> _
Public Enum TS_sim_nao
    S
    N
End Enum


End Namespace
