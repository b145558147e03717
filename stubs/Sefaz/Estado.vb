' Stand-in for the SEFAZ NF-e web services, used for runs and tests: the state it keeps (authorized NF-e with their
' XML, events, receipts, voided ranges, companies seen, distribution entries), in memory and in the optional state
' file (JSON), so later queries, events and downloads answer from it.
Imports System.Text.Json

Public Class Nota
    Public Property Chave As String
    Public Property CUF As String
    Public Property TpAmb As String
    Public Property CnpjEmit As String
    Public Property DocDest As String
    Public Property Modelo As String
    Public Property Serie As Integer
    Public Property NNF As Long
    Public Property NProt As String
    Public Property DhRecbto As String
    Public Property DigVal As String
    ''' <summary>100 authorized, 101 cancelled.</summary>
    Public Property Situacao As Integer
    ''' <summary>The signed NFe element as it came in.</summary>
    Public Property NFeXml As String
    Public Property ProtXml As String
    Public Property Eventos As New List(Of Evento)
End Class

Public Class Evento
    Public Property TpEvento As String
    Public Property NSeq As Integer
    Public Property Autor As String
    Public Property NProt As String
    ''' <summary>procEventoNFe: the signed evento and its retEvento.</summary>
    Public Property ProcXml As String
End Class

Public Class Lote
    Public Property NRec As String
    Public Property CUF As String
    Public Property TpAmb As String
    Public Property DhRecbto As String
    Public Property Protocolos As New List(Of String)
End Class

Public Class Inutilizacao
    Public Property Cnpj As String
    Public Property Modelo As String
    Public Property Serie As Integer
    Public Property Inicio As Long
    Public Property Fim As Long
    Public Property NProt As String
End Class

Public Class Cadastro
    Public Property Doc As String
    Public Property IE As String
    Public Property UF As String
    Public Property XNome As String
    Public Property XFant As String
    Public Property XLgr As String
    Public Property Nro As String
    Public Property XCpl As String
    Public Property XBairro As String
    Public Property CMun As String
    Public Property XMun As String
    Public Property CEP As String
End Class

''' <summary>One document handed to an interested CNPJ/CPF by the distribution service, under its NSU.</summary>
Public Class Distribuido
    Public Property NSU As Long
    Public Property Doc As String
    ''' <summary>resNFe or procNFe; its XML is built from the NF-e's current state when asked for.</summary>
    Public Property Tipo As String
    Public Property Chave As String
End Class

Public Class Estado
    Public Property SeqProt As Long
    Public Property SeqRec As Long
    Public Property SeqNSU As Long
    Public Property Notas As New Dictionary(Of String, Nota)
    Public Property Lotes As New Dictionary(Of String, Lote)
    Public Property Inutilizacoes As New List(Of Inutilizacao)
    Public Property Cadastros As New Dictionary(Of String, Cadastro)
    Public Property Distribuicao As New List(Of Distribuido)

    Public Shared Property Atual As New Estado
    Private Shared arquivo As String
    ''' <summary>Every service runs under this lock, one request at a time.</summary>
    Public Shared ReadOnly Trava As New Object

    Public Shared Sub Abrir(caminho As String)
        arquivo = caminho
        If arquivo IsNot Nothing AndAlso File.Exists(arquivo) AndAlso New FileInfo(arquivo).Length > 0 Then
            Atual = JsonSerializer.Deserialize(Of Estado)(File.ReadAllText(arquivo))
        End If
    End Sub

    Public Shared Sub Gravar()
        If arquivo Is Nothing Then Return
        Dim tmp = arquivo & ".tmp"
        File.WriteAllText(tmp, JsonSerializer.Serialize(Atual))
        File.Move(tmp, arquivo, True)
    End Sub

    ''' <summary>15 digits: 1, the UF code, the year's last two digits and a sequence.</summary>
    Public Function NovoProtocolo(cUF As String) As String
        SeqProt += 1
        Return "1" & cUF.PadLeft(2, "0"c) & DateTime.Now.ToString("yy") & SeqProt.ToString("D10")
    End Function

    ''' <summary>15 digits: the UF code, 1 and a sequence.</summary>
    Public Function NovoRecibo(cUF As String) As String
        SeqRec += 1
        Return cUF.PadLeft(2, "0"c) & "1" & SeqRec.ToString("D12")
    End Function

    Public Sub Distribuir(doc As String, tipo As String, chave As String)
        If String.IsNullOrEmpty(doc) Then Return
        SeqNSU += 1
        Distribuicao.Add(New Distribuido With {.NSU = SeqNSU, .Doc = doc, .Tipo = tipo, .Chave = chave})
    End Sub
End Class
