' Enumerations for NFe identification fields. Each member's XmlEnum attribute makes XmlSerializer
' write and read the numeric code string instead of the member name, so fnDevolucao becomes "4".
' Values must stay in step with those attribute codes.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace NFE.BaseNF.Informacoes.Identificacao
    Public Enum DestinoOperacao
        <XmlEnum("1")>
        doInterna = 1
        <XmlEnum("2")>
        doInterestadual = 2
        <XmlEnum("3")>
        doExterior = 3
    End Enum

    Public Enum ConsumidorFinal
        ''' <summary>
        ''' Description is display text and has no effect on the XML value, which comes from XmlEnum
        ''' alone.
        ''' </summary>
        <Description("Normal")>
        <XmlEnum("0")>
        cfNao = 0
        <Description("Consumidor final")>
        <XmlEnum("1")>
        cfConsumidorFinal = 1
    End Enum

    Public Enum IndicadorPagamento
        <XmlEnum("0")>
        ipVista = 0 'Pagamento a vista
        <XmlEnum("1")>
        ipPrazo = 1 'Pagamento a prazo
        <XmlEnum("2")>
        ipOutras = 2 ' Outras
    End Enum

    Public Enum FinalidadeNFe
        <XmlEnum("1")>
        fnNormal = 1
        <XmlEnum("2")>
        fnComplementar = 2
        <XmlEnum("3")>
        fnAjuste = 3
        <XmlEnum("4")>
        fnDevolucao = 4
    End Enum

    Public Enum IdentificadorOperacaoCsc
        <XmlEnum("1")>
        ioConsultaCscAtivos = 1
        <XmlEnum("2")>
        ioSolicitaNovoCsc = 2
        <XmlEnum("3")>
        ioRevogaCscAtivo = 3
    End Enum
End Namespace
