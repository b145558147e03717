Option Strict Off
Option Explicit On

Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Cabecalho_NFeDataTable
        Inherits Global.System.Data.TypedTableBase(Of Cabecalho_NFeRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vConfinsNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvConfinsNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vOutroNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvOutroNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vNotaFiscalNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvNotaFiscalNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vTotalTributosNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvTotalTributosNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ModFreteTranspNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModFreteTranspNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CnpjTransportaNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCnpjTransportaNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NomeTransportaNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeTransportaNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EnderecoTransportaNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnderecoTransportaNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MunicipioTransportaNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMunicipioTransportaNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UFTransportaNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUFTransportaNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PlacaVeicNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlacaVeicNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UFVeicNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUFVeicNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RNTCVeicNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRNTCVeicNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qVolumesVolNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqVolumesVolNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EspecieVolNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEspecieVolNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarcaVolNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarcaVolNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nVolumesVolNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnVolumesVolNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PesoLiqVolNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPesoLiqVolNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PesoBrutoVolNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPesoBrutoVolNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InfComplementarNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInfComplementarNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InfAdicionalFiscalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInfAdicionalFiscal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PendenteNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPendenteNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SemRetornoNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSemRetornoNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AutorizadaNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutorizadaNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DenegadaNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDenegadaNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RejeitadaNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRejeitadaNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CanceladaNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCanceladaNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InultilizadaNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInultilizadaNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataCanceladaNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataCanceladaNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ControleEmitNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControleEmitNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NomeEmitNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeEmitNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodBarraChaveAcessoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodBarraChaveAcesso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InscricaoEstadualCadDestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInscricaoEstadualCadDest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdEmpresaCabNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdEmpresaCabNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InscEstadualTransportaNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInscEstadualTransportaNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SerieNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerieNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Cabecalho_NFeRow
            Get
                Return CType(Me.Rows(index),Cabecalho_NFeRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddCabecalho_NFeRow(ByVal row As Cabecalho_NFeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddCabecalho_NFeRow( _
                    ByVal InfNFeVersaoNFeCab As String,  _
                    ByVal IdNFeCab As String,  _
                    ByVal CodUfNFeCab As String,  _
                    ByVal CodNfNFeCab As String,  _
                    ByVal NatOperacNFeCab As String,  _
                    ByVal IndicadorPagNFeCab As String,  _
                    ByVal ModNFeCab As String,  _
                    ByVal NumeroNFeCab As Integer,  _
                    ByVal DhEmissaoNFeCab As Date,  _
                    ByVal DhSaidaEntNFeCab As Date,  _
                    ByVal TpNFNfeCab As String,  _
                    ByVal IdDestNFeCab As String,  _
                    ByVal CodMunFGNFeCab As String,  _
                    ByVal TipoImpressNFeCab As String,  _
                    ByVal TipoEmissaoNFeCab As String,  _
                    ByVal CDVerificadorNFeCab As Integer,  _
                    ByVal TipoAmbienteNFeCab As String,  _
                    ByVal FinalidadeNFeCab As String,  _
                    ByVal IndConsFinalNFeCab As String,  _
                    ByVal IndPresencaNFeCab As String,  _
                    ByVal ProcEmissaoNFeCab As String,  _
                    ByVal VersaoProcNFeCab As String,  _
                    ByVal ReferenciaNFeCab As String,  _
                    ByVal CNPJDestNFeCab As String,  _
                    ByVal NomeDestNFeCab As String,  _
                    ByVal LogradouroDestNFeCab As String,  _
                    ByVal NumeroDestNFeCab As String,  _
                    ByVal ComplementoDestNFeCab As String,  _
                    ByVal BairroDestNFeCab As String,  _
                    ByVal CodMunDestNFeCab As String,  _
                    ByVal MunicipioDestNFeCab As String,  _
                    ByVal UFDestNFeCab As String,  _
                    ByVal CepDestNFeCab As String,  _
                    ByVal CodPaisDestNFeCab As String,  _
                    ByVal NomePaisDestNFeCab As String,  _
                    ByVal FoneDestNFeCab As String,  _
                    ByVal IndInscEstadualDestNFeCab As String,  _
                    ByVal InscricaoEstadualSufDestNFeCab As String,  _
                    ByVal EmailDestNFeCab As String,  _
                    ByVal vBaseCalcNFeCab As Decimal,  _
                    ByVal vICMSNFeCab As Decimal,  _
                    ByVal vICMSDesonNFeCab As Decimal,  _
                    ByVal vBCSTNFeCab As Decimal,  _
                    ByVal vSubsTribNFeCab As Decimal,  _
                    ByVal vProdutosNFeCab As Decimal,  _
                    ByVal vFreteNFeCab As Decimal,  _
                    ByVal vSeguroNFeCab As Decimal,  _
                    ByVal vDescontoNFeCab As Decimal,  _
                    ByVal vIINFeCab As Decimal,  _
                    ByVal vIPINFeCab As Decimal,  _
                    ByVal vPISNFeCab As Decimal,  _
                    ByVal vConfinsNFeCab As Decimal,  _
                    ByVal vOutroNFeCab As Decimal,  _
                    ByVal vNotaFiscalNFeCab As Decimal,  _
                    ByVal vTotalTributosNFeCab As Decimal,  _
                    ByVal ModFreteTranspNFeCab As String,  _
                    ByVal CnpjTransportaNFeCab As String,  _
                    ByVal NomeTransportaNFeCab As String,  _
                    ByVal EnderecoTransportaNFeCab As String,  _
                    ByVal MunicipioTransportaNFeCab As String,  _
                    ByVal UFTransportaNFeCab As String,  _
                    ByVal PlacaVeicNFeCab As String,  _
                    ByVal UFVeicNFeCab As String,  _
                    ByVal RNTCVeicNFeCab As String,  _
                    ByVal qVolumesVolNFeCab As Double,  _
                    ByVal EspecieVolNFeCab As String,  _
                    ByVal MarcaVolNFeCab As String,  _
                    ByVal nVolumesVolNFeCab As Double,  _
                    ByVal PesoLiqVolNFeCab As String,  _
                    ByVal PesoBrutoVolNFeCab As String,  _
                    ByVal InfComplementarNFeCab As String,  _
                    ByVal InfAdicionalFiscal As String,  _
                    ByVal PendenteNFeCab As Boolean,  _
                    ByVal SemRetornoNFeCab As Boolean,  _
                    ByVal AutorizadaNFeCab As Boolean,  _
                    ByVal DenegadaNFeCab As Boolean,  _
                    ByVal RejeitadaNFeCab As Boolean,  _
                    ByVal CanceladaNFeCab As Boolean,  _
                    ByVal InultilizadaNFeCab As Boolean,  _
                    ByVal DataCanceladaNFeCab As Date,  _
                    ByVal parentEmitente_NFeRowByEmitente_NFe_Cabecalho_NFe As Emitente_NFeRow,  _
                    ByVal NomeEmitNFeCab As String,  _
                    ByVal CodBarraChaveAcesso() As Byte,  _
                    ByVal InscricaoEstadualCadDest As String,  _
                    ByVal IdEmpresaCabNFe As Integer,  _
                    ByVal InscEstadualTransportaNFeCab As String,  _
                    ByVal SerieNFeCab As String) As Cabecalho_NFeRow
            Dim rowCabecalho_NFeRow As Cabecalho_NFeRow = CType(Me.NewRow,Cabecalho_NFeRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, InfNFeVersaoNFeCab, IdNFeCab, CodUfNFeCab, CodNfNFeCab, NatOperacNFeCab, IndicadorPagNFeCab, ModNFeCab, NumeroNFeCab, DhEmissaoNFeCab, DhSaidaEntNFeCab, TpNFNfeCab, IdDestNFeCab, CodMunFGNFeCab, TipoImpressNFeCab, TipoEmissaoNFeCab, CDVerificadorNFeCab, TipoAmbienteNFeCab, FinalidadeNFeCab, IndConsFinalNFeCab, IndPresencaNFeCab, ProcEmissaoNFeCab, VersaoProcNFeCab, ReferenciaNFeCab, CNPJDestNFeCab, NomeDestNFeCab, LogradouroDestNFeCab, NumeroDestNFeCab, ComplementoDestNFeCab, BairroDestNFeCab, CodMunDestNFeCab, MunicipioDestNFeCab, UFDestNFeCab, CepDestNFeCab, CodPaisDestNFeCab, NomePaisDestNFeCab, FoneDestNFeCab, IndInscEstadualDestNFeCab, InscricaoEstadualSufDestNFeCab, EmailDestNFeCab, vBaseCalcNFeCab, vICMSNFeCab, vICMSDesonNFeCab, vBCSTNFeCab, vSubsTribNFeCab, vProdutosNFeCab, vFreteNFeCab, vSeguroNFeCab, vDescontoNFeCab, vIINFeCab, vIPINFeCab, vPISNFeCab, vConfinsNFeCab, vOutroNFeCab, vNotaFiscalNFeCab, vTotalTributosNFeCab, ModFreteTranspNFeCab, CnpjTransportaNFeCab, NomeTransportaNFeCab, EnderecoTransportaNFeCab, MunicipioTransportaNFeCab, UFTransportaNFeCab, PlacaVeicNFeCab, UFVeicNFeCab, RNTCVeicNFeCab, qVolumesVolNFeCab, EspecieVolNFeCab, MarcaVolNFeCab, nVolumesVolNFeCab, PesoLiqVolNFeCab, PesoBrutoVolNFeCab, InfComplementarNFeCab, InfAdicionalFiscal, PendenteNFeCab, SemRetornoNFeCab, AutorizadaNFeCab, DenegadaNFeCab, RejeitadaNFeCab, CanceladaNFeCab, InultilizadaNFeCab, DataCanceladaNFeCab, Nothing, NomeEmitNFeCab, CodBarraChaveAcesso, InscricaoEstadualCadDest, IdEmpresaCabNFe, InscEstadualTransportaNFeCab, SerieNFeCab}
            If (Not (parentEmitente_NFeRowByEmitente_NFe_Cabecalho_NFe) Is Nothing) Then
                columnValuesArray(81) = parentEmitente_NFeRowByEmitente_NFe_Cabecalho_NFe(0)
            End If
            rowCabecalho_NFeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCabecalho_NFeRow)
            Return rowCabecalho_NFeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByControleNFeCab(ByVal ControleNFeCab As Integer) As Cabecalho_NFeRow
            Return CType(Me.Rows.Find(New Object() {ControleNFeCab}),Cabecalho_NFeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Cabecalho_NFeDataTable = CType(MyBase.Clone,Cabecalho_NFeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Cabecalho_NFeDataTable()
        End Function
        
    End Class
    
End Class
