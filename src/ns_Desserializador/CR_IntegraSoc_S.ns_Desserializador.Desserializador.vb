' Converts between XML and objects with XmlSerializer for COM clients, through an AutoDual class
' interface. Desserializar loads a file and replaces entidade with an instance of the type that
' entidade already held. Serializar turns an object into an XmlDocument, and TrataArray copies any
' enumerable into an Object array. PegaNomeEvento names the first node under the first eSocial
' element. The methods share no state.
Imports System.Xml.Serialization
Imports System.IO
Imports System.Text
Imports System.Runtime.InteropServices

Namespace ns_Desserializador
<ClassInterface(ClassInterfaceType.AutoDual)>
Public Class Desserializador
    Implements IDesserializador

    ''' <summary>
    ''' False means success and True means failure, in which case entidade then holds an error
    ''' string. Entidade must be non-null, since its runtime type picks the serializer.
    ''' </summary>
    Public Function Desserializar(caminho As String,
                                  ByRef entidade As Object) As Boolean Implements IDesserializador.Desserializar
        Desserializar = False
        Dim xmlDoc As New Xml.XmlDocument()
        ' Stops Load from resolving external DTDs or entities.
        xmlDoc.XmlResolver = Nothing
        Try
            xmlDoc.Load(caminho)
            Dim xmlSerial As New XmlSerializer(entidade.GetType())
            ' The loaded root element, without the file's declaration, is re-encoded as UTF-8 text
            ' and read back, so the file's own encoding does not matter past Load.
            Dim memoryStream = New MemoryStream(Encoding.UTF8.GetBytes(xmlDoc.DocumentElement.OuterXml))
            entidade = xmlSerial.Deserialize(memoryStream)
        Catch e As Exception
            entidade = "Não foi possível desserealizar o arquivo XML"
            Desserializar = True
        End Try
    End Function
    Public Function Serializar(Of T)(entidade As T) As Xml.XmlDocument Implements IDesserializador.Serializar
        Dim xmlSerial As New XmlSerializer(GetType(T))
        Dim sw As New StringWriter()
        xmlSerial.Serialize(New Xml.XmlTextWriter(sw), entidade)
        Dim doc = New Xml.XmlDocument()
        doc.LoadXml(sw.ToString())
        Return doc
    End Function

    ''' <summary>
    ''' Returns False unless the copy throws; a three-element typed array becomes a three-element
    ''' Object array.
    ''' </summary>
    Public Function TrataArray(ByRef arrayEntidade As Object,
                               ByRef varianteRetorno() As Object) As Boolean Implements IDesserializador.TrataArray
        Try
            Dim colAtribuicao As New List(Of Object)
            For Each singleEntidade In arrayEntidade
                colAtribuicao.Add(singleEntidade)
            Next
            varianteRetorno = colAtribuicao.ToArray

            Return False
        Catch e As Exception
            Throw e
        End Try
    End Function

    Public Function PegaNomeEvento(caminhoXML As String) As String Implements IDesserializador.PegaNomeEvento
        Try
            Dim doc As New Xml.XmlDocument
            doc.XmlResolver = Nothing
            doc.Load(caminhoXML)
            ' For an eSocial element whose first child is evtCAT this gives "evtCAT"; any failure
            ' returns the fixed message instead.
            Return doc.GetElementsByTagName("eSocial")(0).FirstChild.Name
        Catch e As Exception
            Return "Arquivo corrompido ou fora dos padrões do eSocial"
        End Try
    End Function


End Class
End Namespace
