''' <summary>
''' Prints an eSocial event file's event name, reads it into its event's root and prints the XML
''' that Serializar writes of it. Exits 1 when the file is not one of the three events.
''' </summary>
Module Program

    Function Main(args As String()) As Integer
        If args.Length <> 1 Then
            Console.Error.WriteLine("uso: dotnet run --project example -- ARQUIVO.xml")
            Return 2
        End If
        Dim desserializador As New Desserializador()
        Dim nomeEvento = desserializador.PegaNomeEvento(args(0))
        Console.WriteLine(nomeEvento)
        Select Case nomeEvento
            Case "evtAfastTemp"
                Return Escrever(desserializador, args(0), New ns_evtAfastTemp.eSocial())
            Case "evtCAT"
                Return Escrever(desserializador, args(0), New ns_evtCAT.eSocial())
            Case "evtExpRisco"
                Return Escrever(desserializador, args(0), New ns_evtExpRisco.eSocial())
            Case Else
                Return 1
        End Select
    End Function

    Private Function Escrever(Of T)(desserializador As Desserializador, caminho As String, raiz As T) As Integer
        Dim entidade As Object = raiz
        If desserializador.Desserializar(caminho, entidade) Then
            Console.WriteLine(entidade)
            Return 1
        End If
        Console.WriteLine(desserializador.Serializar(Of T)(entidade).OuterXml)
        Return 0
    End Function

End Module
