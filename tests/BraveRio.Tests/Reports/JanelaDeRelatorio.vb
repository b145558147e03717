Imports System.ComponentModel
Imports System.Reflection
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Windows.Forms
Imports Microsoft.Reporting.WinForms

' The report windows as the tests see them: their controls, and what their
' report viewer shows (the grid of each data source, row by row as column -> text).
Friend Module JanelaDeRelatorio

    ''' <summary>A control of a window by the name its designer gives it (Friend WithEvents).</summary>
    Friend Function Campo(Of T As Component)(janela As Object, nome As String) As T
        Return CType(janela.GetType().GetProperty(nome, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(janela), T)
    End Function

    ''' <summary>What the report window that the job opens as a dialog shows; the window is closed once read,
    ''' any message box answered.</summary>
    Friend Function Mostrado(job As Action) As Dictionary(Of String, List(Of Dictionary(Of String, String)))
        Dim visto As Dictionary(Of String, List(Of Dictionary(Of String, String))) = Nothing
        Using relogio As New Timer()
            relogio.Interval = 200
            AddHandler relogio.Tick,
                Sub()
                    For Each janela As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        If Not janela.Modal OrElse Not janela.Visible Then Continue For
                        If visto Is Nothing AndAlso janela.Controls.Find("ReportViewer1", True).Any() Then visto = Mostra(janela)
                        janela.DialogResult = DialogResult.Cancel
                    Next
                End Sub
            relogio.Start()
            job()
        End Using
        Assert.NotNull(visto)
        Return visto
    End Function

    ''' <summary>What the report viewer of an open window shows.</summary>
    Friend Function Mostra(janela As Form) As Dictionary(Of String, List(Of Dictionary(Of String, String)))
        Dim viewer = CType(janela.Controls.Find("ReportViewer1", True).Single(), ReportViewer)
        Dim r As New Dictionary(Of String, List(Of Dictionary(Of String, String)))
        For Each fonte In viewer.LocalReport.DataSources
            Dim grade = CType(viewer.Controls.Find(fonte.Name, True).Single(), DataGridView)
            r(fonte.Name) = grade.Rows.Cast(Of DataGridViewRow)().Select(
                Function(linha) grade.Columns.Cast(Of DataGridViewColumn)().ToDictionary(
                    Function(c) c.DataPropertyName, Function(c) Convert.ToString(linha.Cells(c.Index).Value))).ToList()
        Next
        Return r
    End Function

    ''' <summary>The text lines of a PDF that a stand-in wrote (ReportViewer, WebDanfe), wrapped lines joined.</summary>
    Friend Function TextoDoPdf(arquivo As String) As String
        Dim bruto = Encoding.GetEncoding(1252).GetString(File.ReadAllBytes(arquivo))
        Assert.StartsWith("%PDF-", bruto)
        Dim linhas = Regex.Matches(bruto, "\((.*)\) Tj T\*").Cast(Of Match)().Select(
            Function(m) m.Groups(1).Value.Replace("\(", "(").Replace("\)", ")").Replace("\\", "\"))
        Return String.Join(vbLf, linhas).Replace(vbLf & "    ", " ")
    End Function
End Module
