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
            emitente.GeraTributoEmitente = False
            emitente.FantasiaEmitente = "EMPRESA TESTE" : emitente.LogradouroEmitente = "RUA A" : emitente.NumeroEmitente = "1"
            emitente.BairroEmitente = "CENTRO" : emitente.CodMunEmitente = "1501402" : emitente.MunicipioEmitente = "BELEM"
            emitente.CepEmitente = "66000000" : emitente.CodPaisEmitente = "1058" : emitente.NomePaisEmitente = "BRASIL"
            emitente.IEEmitente = "151234567" : emitente.RegimeContabilCRTEmitente = "1"
            ds.Emitente_NFe.AddEmitente_NFeRow(emitente)
            Call New Emitente_NFeTableAdapter().Update(ds.Emitente_NFe)
            _emitente = emitente.ControleEmitente
        End If
        ' The program's settings as installed (an earlier job may have saved others), with the test company as the
        ' current one.
        Dim settings = GetType(SQLServer2014).Assembly.GetType("BraveRio.My.MySettings")
        Dim padrao = settings.GetProperty("Default").GetValue(Nothing)
        settings.GetMethod("Reset").Invoke(padrao, Nothing)
        settings.GetProperty("EmitenteUltimo").SetValue(padrao, _emitente)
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

    ' Clicks a button of a window as the user does: its tab page is brought to the front first (a hidden button
    ' takes no click).
    Public Sub Clica(janela As Object, nome As String)
        Dim botao = NaJanela(Of Windows.Forms.Button)(janela, nome)
        Dim pai As Windows.Forms.Control = botao.Parent
        While pai IsNot Nothing
            If TypeOf pai Is Windows.Forms.TabPage Then CType(pai.Parent, Windows.Forms.TabControl).SelectedTab = CType(pai, Windows.Forms.TabPage)
            pai = pai.Parent
        End While
        botao.PerformClick()
    End Sub

    ' The files a job wrote under <CNPJ>\Xml\<pasta>\Mês MM-yyyy of the working folder.
    Public Function Arquivos(pasta As String) As String()
        Dim mes As String = Path.Combine(Environment.CurrentDirectory, TesteSefaz.Cnpj, "Xml", pasta, "Mês " & Date.Now.ToString("MM-yyyy"))
        Return If(Directory.Exists(mes), Directory.GetFiles(mes), New String() {})
    End Function

End Module
