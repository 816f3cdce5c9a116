Namespace ns_Desserializador
''' <summary>
''' Contract used by COM and VBA callers. Results come back through ByRef parameters and status
''' flags, not exceptions.
''' </summary>
Public Interface IDesserializador
    '''MÉTODO QUE FAZ A DESSERIALIZAÇÃO DE UM XML
    '''CAMINHO DO ARQUIVO QUE IRÁ SER DESSERIALIZADO
    '''NOME DA VARIÁVEL DE RETORNO DO XML
    Function Desserializar(caminho As String,
                           ByRef entidade As Object) As Boolean

    '''MÉTODO QUE FAZ A TRATATIVA DE ARRAY
    '''DO ARQUIVO XML DESSERIALIZADO
    '''ARRAY A RETORNAR
    '''VARIANTE DE CONTROLE PARA RETORNO NO VBA
    Function TrataArray(ByRef arrayEntidade As Object,
                        ByRef varianteRetorno() As Object) As Boolean

    '''SERIALIZAR DOCUMENTO XML
    '''XML SERIALIZADO
    Function Serializar(Of T)(entidade As T) As Xml.XmlDocument

    '''MÉTODO QUE PEGA O NOME DO EVENTO DE UM XML
    '''CAMINHO DO XML 
    '''NOME DO EVENTO 
    Function PegaNomeEvento(caminhoXML As String) As String
End Interface
End Namespace
