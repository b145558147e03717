Imports System.Security.Cryptography.X509Certificates

Namespace Classes.Structs
    ''' <summary>
    ''' Parameters of one NF-e event (EventosNFe). TipoEvento's value is the event code.
    ''' </summary>
    Public Structure ParametrosEventoNFe
        Public CertDigital As X509Certificate2
        Public NumProtAutNFe As String
        Public MotivoCancNFe As String
        Public TextoCorrecaoCCe As String
        Public TipoEvento As TipoEvento
        Public DescricaoEvento As String
        Public VersaoDados As String
        Public UF As String
        Public CodUF As String
        Public TipoAmbiente As String
        Public ChaveNFe As String
        Public CnpjEmpresa As String
        Public SeqEvento As Integer
        Public Timeout As Integer
    End Structure

    ''' <summary>
    ''' Parameters of a number-range voiding (InutilizacaoNFe). SerieCertDigital holds the
    ''' certificate itself.
    ''' </summary>
    Public Structure ParametrosInutilizacaoNFe
        Public SerieCertDigital As X509Certificate2
        Public CodUF As String
        Public UF As String
        Public Ano As String
        Public CnpjEmpresa As String
        Public SerieNF As String
        Public NumNFIni As String
        Public NumNFFin As String
        Public VersaoDados As String
        Public TipoAmbiente As String
        Public Justificativa As String
    End Structure

    ''' <summary>
    ''' Parameters of the download of an NF-e's XML by key (DownloadXmlNFe).
    ''' </summary>
    Public Structure ParametrosDownloadNFe
        Public CertDigital As X509Certificate2
        Public TipoAmbiente As String
        Public CodUF As String
        Public UF As String
        Public CnpjEmpresa As String
        Public ChaveNFe As String
        Public VersaoDados As String
        Public Timeout As Integer
    End Structure
End Namespace
