Imports System.ComponentModel
Imports System.Reflection
Imports System.Windows.Forms
Imports Microsoft.Reporting.WinForms

' Runs a job that opens a report window as a dialog: reads what its report viewer shows (the grid of each data
' source, row by row as column -> text) and closes it; answers any message box with its default button.
Friend Module JanelaDeRelatorio

    ''' <summary>The program's default instance of a form (My.Forms), as the program's code names it.</summary>
    Friend Function Padrao(nome As String) As Form
        Dim projeto = GetType(ItensNFe).Assembly.GetType("BraveRio.My.MyProject")
        Dim forms = projeto.GetProperty("Forms", BindingFlags.Static Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(Nothing)
        Return CType(forms.GetType().GetProperty(nome).GetValue(forms), Form)
    End Function

    ''' <summary>A control of a window by the name its designer gives it (Friend WithEvents).</summary>
    Friend Function Campo(Of T As Component)(janela As Object, nome As String) As T
        Return CType(janela.GetType().GetProperty(nome, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(janela), T)
    End Function

    ''' <summary>What the report window that the job opens shows: data source name -> rows.</summary>
    Friend Function Mostrado(job As Action, Optional naJanela As Action(Of Form) = Nothing) As Dictionary(Of String, List(Of Dictionary(Of String, String)))
        Dim visto As Dictionary(Of String, List(Of Dictionary(Of String, String))) = Nothing
        Using relogio As New Timer()
            relogio.Interval = 200
            AddHandler relogio.Tick,
                Sub()
                    For Each janela As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        Dim viewer = janela.Controls.Find("ReportViewer1", True).OfType(Of ReportViewer)().FirstOrDefault()
                        If viewer IsNot Nothing AndAlso visto Is Nothing Then
                            visto = Grades(viewer)
                            If naJanela IsNot Nothing Then naJanela(janela)
                            If Not janela.IsDisposed AndAlso janela.Modal Then janela.Close()
                        ElseIf janela.Modal Then
                            janela.Close()
                        End If
                    Next
                End Sub
            relogio.Start()
            job()
        End Using
        Assert.NotNull(visto)
        Return visto
    End Function

    Private Function Grades(viewer As ReportViewer) As Dictionary(Of String, List(Of Dictionary(Of String, String)))
        Dim r As New Dictionary(Of String, List(Of Dictionary(Of String, String)))
        For Each fonte In viewer.LocalReport.DataSources
            Dim grade = CType(viewer.Controls.Find(fonte.Name, True).Single(), DataGridView)
            r(fonte.Name) = grade.Rows.Cast(Of DataGridViewRow)().Select(
                Function(linha) grade.Columns.Cast(Of DataGridViewColumn)().ToDictionary(
                    Function(c) c.DataPropertyName, Function(c) Convert.ToString(linha.Cells(c.Index).Value))).ToList()
        Next
        Return r
    End Function
End Module
