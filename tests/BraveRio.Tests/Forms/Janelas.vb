Imports System.Data.SqlClient
Imports System.Reflection
Imports System.Windows.Forms

' What the window tests share: the program's default form instances (My.Forms of BraveRio, as the
' windows themselves reach each other), answering the message boxes a job shows, acting in a
' window a job opens with ShowDialog, and a look into the database the program uses.
Public Module Janelas

    ' The default instance of a window, as BraveRio's own code names it (e.g. FrmClientes.Show()).
    Public Function Padrao(Of T As Form)() As T
        Dim projeto = GetType(BraveRio.FrmPrincipalNFe).Assembly.GetType("BraveRio.My.MyProject")
        Dim formularios = projeto.GetProperty("Forms", BindingFlags.Static Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(Nothing)
        Return CType(formularios.GetType().GetProperty(GetType(T).Name).GetValue(formularios), T)
    End Function

    Public Function Aberta(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().FirstOrDefault()
    End Function

    ' Runs a job while a timer watches the open windows: each message box is answered with the
    ' given button (its text kept), and once window T shows, acao runs in it as the user.
    ' A failure inside the timer ends the modal windows (by their DialogResult, which unlike Close
    ' a window cannot refuse) and is thrown again after the job.
    Public Function Durante(Of T As Form)(resposta As DialogResult, acao As Action(Of T), job As Action) As List(Of String)
        Dim textos As New List(Of String)
        Dim feito = acao Is Nothing
        Dim falha As Exception = Nothing
        Using relogio As New Timer()
            relogio.Interval = 50
            AddHandler relogio.Tick,
                Sub()
                    Try
                        For Each janela As Form In Application.OpenForms.Cast(Of Form)().ToList()
                            If janela.Modal AndAlso (acao Is Nothing OrElse Not TypeOf janela Is T) Then
                                Dim texto = janela.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                                textos.Add(If(texto Is Nothing, janela.Text, CStr(texto.GetValue(janela))))
                                janela.DialogResult = If(janela.GetType().Name = "MessageBoxForm", resposta, DialogResult.Cancel)
                            End If
                        Next
                        Dim alvo = Aberta(Of T)()
                        If Not feito AndAlso alvo IsNot Nothing AndAlso alvo.Visible Then
                            feito = True
                            acao(alvo)
                        End If
                    Catch ex As Exception
                        falha = ex
                        relogio.Stop()
                        For Each janela As Form In Application.OpenForms.Cast(Of Form)().ToList()
                            If janela.Modal Then janela.DialogResult = DialogResult.Cancel
                        Next
                    End Try
                End Sub
            relogio.Start()
            job()
        End Using
        If falha IsNot Nothing Then Throw New Exception("in the window: " & falha.Message, falha)
        Assert.True(feito, GetType(T).Name & " did not open")
        Return textos
    End Function

    Public Function Respondendo(resposta As DialogResult, job As Action) As List(Of String)
        Return Durante(Of Form)(resposta, Nothing, job)
    End Function

    ' Closes a window as its Sair does; a window that refuses to close (Mono validates every bound
    ' box on Close) fails the test. Its default instance is made anew when next named.
    Public Sub Fecha(janela As Form)
        janela.Close()
        Assert.True(janela.IsDisposed, janela.Name & " refused to close")
    End Sub

    ' Text typed into a field; leaving the field writes it to the bound record.
    Public Sub Digita(controle As Control, texto As String)
        controle.Text = texto
        For Each ligacao As Binding In controle.DataBindings
            ligacao.WriteValue()
        Next
    End Sub

    ' The tab pages that hold a control brought to the front, as the user does before using it.
    Public Sub NaFrente(controle As Control)
        Dim pai = controle.Parent
        While pai IsNot Nothing
            If TypeOf pai Is TabPage Then CType(pai.Parent, TabControl).SelectedTab = CType(pai, TabPage)
            pai = pai.Parent
        End While
    End Sub

    ' A key pressed in a control (its KeyDown event), as the keyboard sends it.
    Public Sub Tecla(controle As Control, tecla As Keys)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(controle, {New KeyEventArgs(tecla)})
    End Sub

    Public Function Marca() As String
        Return Guid.NewGuid().ToString("N").Substring(0, 8).ToUpper()
    End Function

    Public Function Consulta(sql As String, ParamArray valores() As Object) As Object
        Using conexao As New SqlConnection(DadosNFeTests.ConexaoDoPrograma)
            conexao.Open()
            Using comando As New SqlCommand(sql, conexao)
                For i = 0 To valores.Length - 1
                    comando.Parameters.AddWithValue("@p" & i, valores(i))
                Next
                Return comando.ExecuteScalar()
            End Using
        End Using
    End Function

End Module

' What the window test classes share: the program runs on Brazilian machines (its code writes and reads decimals
' with a comma), so each test runs under pt-BR, on the program's tables; the culture is given back afterwards.
Public MustInherit Class TesteEmPortugues
    Implements IDisposable

    Private ReadOnly cultura As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture

    Protected Sub New()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-BR")
        Call New SQLServer2014().criarTabelaeCampos()
    End Sub

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        Threading.Thread.CurrentThread.CurrentCulture = cultura
    End Sub

End Class
