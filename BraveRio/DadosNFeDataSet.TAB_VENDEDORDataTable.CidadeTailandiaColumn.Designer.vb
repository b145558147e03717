Option Strict Off
Option Explicit On

Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_VENDEDORDataTable
        Inherits Global.System.Data.TypedTableBase(Of TAB_VENDEDORRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CidadeTailandiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCidadeTailandia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UFVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUFVendedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CEPVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCEPVendedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TelefoneVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefoneVendedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CelularVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCelularVendedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property eMailVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneMailVendedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HoraEntraVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoraEntraVendedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HoraSaidaVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoraSaidaVendedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CmPercAvistaVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmPercAvistaVendedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CmPercPrazoVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmPercPrazoVendedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CmPercRecVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmPercRecVendedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EntradAvistaVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntradAvistaVendedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EntradPrazoVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntradPrazoVendedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalDeVendasVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalDeVendasVendedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RecebimentosVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecebimentosVendedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RecCmValorVistaVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecCmValorVistaVendedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RecCmValorPrazoVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecCmValorPrazoVendedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RecCmRecebimentosVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecCmRecebimentosVendedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RecCmRecebimentosAvistaVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecCmRecebimentosAvistaVendedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValorTotalDeCmReceberVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValorTotalDeCmReceberVendedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NrVendasVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNrVendasVendedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NrRecebimentosVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNrRecebimentosVendedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataCadVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataCadVendedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataPesqVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataPesqVendedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InativoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInativo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TAB_VENDEDORRow
            Get
                Return CType(Me.Rows(index),TAB_VENDEDORRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddTAB_VENDEDORRow(ByVal row As TAB_VENDEDORRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddTAB_VENDEDORRow( _
                    ByVal CodigoVendedor As Integer,  _
                    ByVal NomeVendedor As String,  _
                    ByVal CPFVendedor As String,  _
                    ByVal SenhaVendedor As String,  _
                    ByVal EnderecoVendedor As String,  _
                    ByVal ComplementoVendedor As String,  _
                    ByVal BairroVendedor As String,  _
                    ByVal CidadeTailandia As String,  _
                    ByVal UFVendedor As String,  _
                    ByVal CEPVendedor As String,  _
                    ByVal TelefoneVendedor As String,  _
                    ByVal CelularVendedor As String,  _
                    ByVal eMailVendedor As String,  _
                    ByVal HoraEntraVendedor As Date,  _
                    ByVal HoraSaidaVendedor As Date,  _
                    ByVal CmPercAvistaVendedor As Double,  _
                    ByVal CmPercPrazoVendedor As Double,  _
                    ByVal CmPercRecVendedor As Double,  _
                    ByVal EntradAvistaVendedor As Double,  _
                    ByVal EntradPrazoVendedor As Double,  _
                    ByVal TotalDeVendasVendedor As Double,  _
                    ByVal RecebimentosVendedor As Double,  _
                    ByVal RecCmValorVistaVendedor As Double,  _
                    ByVal RecCmValorPrazoVendedor As Double,  _
                    ByVal RecCmRecebimentosVendedor As Double,  _
                    ByVal RecCmRecebimentosAvistaVendedor As Double,  _
                    ByVal ValorTotalDeCmReceberVendedor As Double,  _
                    ByVal NrVendasVendedor As Double,  _
                    ByVal NrRecebimentosVendedor As Double,  _
                    ByVal DataCadVendedor As Date,  _
                    ByVal DataPesqVendedor As Date,  _
                    ByVal Inativo As Boolean) As TAB_VENDEDORRow
            Dim rowTAB_VENDEDORRow As TAB_VENDEDORRow = CType(Me.NewRow,TAB_VENDEDORRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CodigoVendedor, NomeVendedor, CPFVendedor, SenhaVendedor, EnderecoVendedor, ComplementoVendedor, BairroVendedor, CidadeTailandia, UFVendedor, CEPVendedor, TelefoneVendedor, CelularVendedor, eMailVendedor, HoraEntraVendedor, HoraSaidaVendedor, CmPercAvistaVendedor, CmPercPrazoVendedor, CmPercRecVendedor, EntradAvistaVendedor, EntradPrazoVendedor, TotalDeVendasVendedor, RecebimentosVendedor, RecCmValorVistaVendedor, RecCmValorPrazoVendedor, RecCmRecebimentosVendedor, RecCmRecebimentosAvistaVendedor, ValorTotalDeCmReceberVendedor, NrVendasVendedor, NrRecebimentosVendedor, DataCadVendedor, DataPesqVendedor, Inativo}
            rowTAB_VENDEDORRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTAB_VENDEDORRow)
            Return rowTAB_VENDEDORRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByControleVendedor(ByVal ControleVendedor As Integer) As TAB_VENDEDORRow
            Return CType(Me.Rows.Find(New Object() {ControleVendedor}),TAB_VENDEDORRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TAB_VENDEDORDataTable = CType(MyBase.Clone,TAB_VENDEDORDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TAB_VENDEDORDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnControleVendedor = MyBase.Columns("ControleVendedor")
            Me.columnCodigoVendedor = MyBase.Columns("CodigoVendedor")
            Me.columnNomeVendedor = MyBase.Columns("NomeVendedor")
            Me.columnCPFVendedor = MyBase.Columns("CPFVendedor")
            Me.columnSenhaVendedor = MyBase.Columns("SenhaVendedor")
            Me.columnEnderecoVendedor = MyBase.Columns("EnderecoVendedor")
            Me.columnComplementoVendedor = MyBase.Columns("ComplementoVendedor")
            Me.columnBairroVendedor = MyBase.Columns("BairroVendedor")
            Me.columnCidadeTailandia = MyBase.Columns("CidadeTailandia")
            Me.columnUFVendedor = MyBase.Columns("UFVendedor")
            Me.columnCEPVendedor = MyBase.Columns("CEPVendedor")
            Me.columnTelefoneVendedor = MyBase.Columns("TelefoneVendedor")
            Me.columnCelularVendedor = MyBase.Columns("CelularVendedor")
            Me.columneMailVendedor = MyBase.Columns("eMailVendedor")
            Me.columnHoraEntraVendedor = MyBase.Columns("HoraEntraVendedor")
            Me.columnHoraSaidaVendedor = MyBase.Columns("HoraSaidaVendedor")
            Me.columnCmPercAvistaVendedor = MyBase.Columns("CmPercAvistaVendedor")
            Me.columnCmPercPrazoVendedor = MyBase.Columns("CmPercPrazoVendedor")
            Me.columnCmPercRecVendedor = MyBase.Columns("CmPercRecVendedor")
            Me.columnEntradAvistaVendedor = MyBase.Columns("EntradAvistaVendedor")
            Me.columnEntradPrazoVendedor = MyBase.Columns("EntradPrazoVendedor")
            Me.columnTotalDeVendasVendedor = MyBase.Columns("TotalDeVendasVendedor")
            Me.columnRecebimentosVendedor = MyBase.Columns("RecebimentosVendedor")
            Me.columnRecCmValorVistaVendedor = MyBase.Columns("RecCmValorVistaVendedor")
            Me.columnRecCmValorPrazoVendedor = MyBase.Columns("RecCmValorPrazoVendedor")
            Me.columnRecCmRecebimentosVendedor = MyBase.Columns("RecCmRecebimentosVendedor")
            Me.columnRecCmRecebimentosAvistaVendedor = MyBase.Columns("RecCmRecebimentosAvistaVendedor")
            Me.columnValorTotalDeCmReceberVendedor = MyBase.Columns("ValorTotalDeCmReceberVendedor")
            Me.columnNrVendasVendedor = MyBase.Columns("NrVendasVendedor")
            Me.columnNrRecebimentosVendedor = MyBase.Columns("NrRecebimentosVendedor")
            Me.columnDataCadVendedor = MyBase.Columns("DataCadVendedor")
            Me.columnDataPesqVendedor = MyBase.Columns("DataPesqVendedor")
            Me.columnInativo = MyBase.Columns("Inativo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnControleVendedor = New Global.System.Data.DataColumn("ControleVendedor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControleVendedor)
            Me.columnCodigoVendedor = New Global.System.Data.DataColumn("CodigoVendedor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoVendedor)
            Me.columnNomeVendedor = New Global.System.Data.DataColumn("NomeVendedor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeVendedor)
            Me.columnCPFVendedor = New Global.System.Data.DataColumn("CPFVendedor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPFVendedor)
            Me.columnSenhaVendedor = New Global.System.Data.DataColumn("SenhaVendedor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSenhaVendedor)
            Me.columnEnderecoVendedor = New Global.System.Data.DataColumn("EnderecoVendedor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnderecoVendedor)
            Me.columnComplementoVendedor = New Global.System.Data.DataColumn("ComplementoVendedor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComplementoVendedor)
            Me.columnBairroVendedor = New Global.System.Data.DataColumn("BairroVendedor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBairroVendedor)
            Me.columnCidadeTailandia = New Global.System.Data.DataColumn("CidadeTailandia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCidadeTailandia)
            Me.columnUFVendedor = New Global.System.Data.DataColumn("UFVendedor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUFVendedor)
            Me.columnCEPVendedor = New Global.System.Data.DataColumn("CEPVendedor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCEPVendedor)
            Me.columnTelefoneVendedor = New Global.System.Data.DataColumn("TelefoneVendedor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefoneVendedor)
            Me.columnCelularVendedor = New Global.System.Data.DataColumn("CelularVendedor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCelularVendedor)
            Me.columneMailVendedor = New Global.System.Data.DataColumn("eMailVendedor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneMailVendedor)
            Me.columnHoraEntraVendedor = New Global.System.Data.DataColumn("HoraEntraVendedor", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoraEntraVendedor)
            Me.columnHoraSaidaVendedor = New Global.System.Data.DataColumn("HoraSaidaVendedor", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoraSaidaVendedor)
            Me.columnCmPercAvistaVendedor = New Global.System.Data.DataColumn("CmPercAvistaVendedor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmPercAvistaVendedor)
            Me.columnCmPercPrazoVendedor = New Global.System.Data.DataColumn("CmPercPrazoVendedor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmPercPrazoVendedor)
            Me.columnCmPercRecVendedor = New Global.System.Data.DataColumn("CmPercRecVendedor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmPercRecVendedor)
            Me.columnEntradAvistaVendedor = New Global.System.Data.DataColumn("EntradAvistaVendedor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntradAvistaVendedor)
            Me.columnEntradPrazoVendedor = New Global.System.Data.DataColumn("EntradPrazoVendedor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntradPrazoVendedor)
            Me.columnTotalDeVendasVendedor = New Global.System.Data.DataColumn("TotalDeVendasVendedor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalDeVendasVendedor)
            Me.columnRecebimentosVendedor = New Global.System.Data.DataColumn("RecebimentosVendedor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecebimentosVendedor)
            Me.columnRecCmValorVistaVendedor = New Global.System.Data.DataColumn("RecCmValorVistaVendedor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecCmValorVistaVendedor)
            Me.columnRecCmValorPrazoVendedor = New Global.System.Data.DataColumn("RecCmValorPrazoVendedor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecCmValorPrazoVendedor)
            Me.columnRecCmRecebimentosVendedor = New Global.System.Data.DataColumn("RecCmRecebimentosVendedor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecCmRecebimentosVendedor)
            Me.columnRecCmRecebimentosAvistaVendedor = New Global.System.Data.DataColumn("RecCmRecebimentosAvistaVendedor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecCmRecebimentosAvistaVendedor)
            Me.columnValorTotalDeCmReceberVendedor = New Global.System.Data.DataColumn("ValorTotalDeCmReceberVendedor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValorTotalDeCmReceberVendedor)
            Me.columnNrVendasVendedor = New Global.System.Data.DataColumn("NrVendasVendedor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNrVendasVendedor)
            Me.columnNrRecebimentosVendedor = New Global.System.Data.DataColumn("NrRecebimentosVendedor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNrRecebimentosVendedor)
            Me.columnDataCadVendedor = New Global.System.Data.DataColumn("DataCadVendedor", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataCadVendedor)
            Me.columnDataPesqVendedor = New Global.System.Data.DataColumn("DataPesqVendedor", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataPesqVendedor)
            Me.columnInativo = New Global.System.Data.DataColumn("Inativo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInativo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnControleVendedor}, true))
            Me.columnControleVendedor.AutoIncrement = true
            Me.columnControleVendedor.AutoIncrementSeed = -1
            Me.columnControleVendedor.AutoIncrementStep = -1
            Me.columnControleVendedor.AllowDBNull = false
            Me.columnControleVendedor.ReadOnly = true
            Me.columnControleVendedor.Unique = true
            Me.columnNomeVendedor.MaxLength = 50
            Me.columnCPFVendedor.MaxLength = 20
            Me.columnSenhaVendedor.MaxLength = 30
            Me.columnEnderecoVendedor.MaxLength = 80
            Me.columnComplementoVendedor.MaxLength = 80
            Me.columnBairroVendedor.MaxLength = 40
            Me.columnCidadeTailandia.MaxLength = 30
            Me.columnUFVendedor.MaxLength = 2
            Me.columnCEPVendedor.MaxLength = 10
            Me.columnTelefoneVendedor.MaxLength = 12
            Me.columnCelularVendedor.MaxLength = 12
            Me.columneMailVendedor.MaxLength = 80
        End Sub
        
    End Class
    
End Class
