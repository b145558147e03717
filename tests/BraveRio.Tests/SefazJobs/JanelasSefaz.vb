Imports System.Reflection
Imports BraveRio
Imports BraveRio.DadosNFeDataSetTableAdapters

' What the SEFAZ job tests share: the schema, the company of the test certificate as the program's current
' company (My.Settings.EmitenteUltimo), a working folder for the XML the jobs write, and the windows' controls.
Public Module JanelasSefaz

    Public Const Serie As String = "4E46455445535445"

    Private _emitente As Integer

    ' Creates the schema and the company once; each test class starts in a fresh working folder.
    Public Function Preparar() As String
        If _emitente = 0 Then
            Call New SQLServer2014().criarTabelaeCampos()
            Dim ds As New DadosNFeDataSet()
            Dim emitente = ds.Emitente_NFe.NewEmitente_NFeRow()
            emitente.CnpjEmitente = TesteSefaz.Cnpj
            emitente.NomeEmitente = "EMPRESA TESTE LTDA"
            emitente.UFEmitente = TesteSefaz.UF
            emitente.IdCertEmitente = Serie
            ds.Emitente_NFe.AddEmitente_NFeRow(emitente)
            Call New Emitente_NFeTableAdapter().Update(ds.Emitente_NFe)
            _emitente = emitente.ControleEmitente
        End If
        Dim settings = GetType(SQLServer2014).Assembly.GetType("BraveRio.My.MySettings")
        settings.GetProperty("EmitenteUltimo").SetValue(settings.GetProperty("Default").GetValue(Nothing), _emitente)
        Dim pasta As String = Path.Combine(Path.GetTempPath(), "sefazjobs-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(pasta)
        Environment.CurrentDirectory = pasta
        Return pasta
    End Function

    Public ReadOnly Property Emitente As Integer
        Get
            Return _emitente
        End Get
    End Property

    ' A control (Friend field) of a window of the program.
    Public Function NaJanela(Of T)(janela As Object, nome As String) As T
        Return CType(janela.GetType().GetField("_" & nome, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(janela), T)
    End Function

    ' The files a job wrote under <CNPJ>\Xml\<pasta>\Mês MM-yyyy of the working folder.
    Public Function Arquivos(pasta As String) As String()
        Dim mes As String = Path.Combine(Environment.CurrentDirectory, TesteSefaz.Cnpj, "Xml", pasta, "Mês " & Date.Now.ToString("MM-yyyy"))
        Return If(Directory.Exists(mes), Directory.GetFiles(mes), New String() {})
    End Function

End Module
