Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Destinatario_NFeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetInscricaoEstadualCadDestNull()
            Me(Me.tableDestinatario_NFe.InscricaoEstadualCadDestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsInscricaoEstadualSFCadDestNull() As Boolean
            Return Me.IsNull(Me.tableDestinatario_NFe.InscricaoEstadualSFCadDestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetInscricaoEstadualSFCadDestNull()
            Me(Me.tableDestinatario_NFe.InscricaoEstadualSFCadDestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIncricaoMunicipalCadDestNull() As Boolean
            Return Me.IsNull(Me.tableDestinatario_NFe.IncricaoMunicipalCadDestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIncricaoMunicipalCadDestNull()
            Me(Me.tableDestinatario_NFe.IncricaoMunicipalCadDestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEmailCadDestNull() As Boolean
            Return Me.IsNull(Me.tableDestinatario_NFe.EmailCadDestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEmailCadDestNull()
            Me(Me.tableDestinatario_NFe.EmailCadDestColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Transportadora_NFeRow
        Inherits Global.System.Data.DataRow
        
        Private tableTransportadora_NFe As Transportadora_NFeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTransportadora_NFe = CType(Me.Table,Transportadora_NFeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ControleCadTransp As Integer
            Get
                Return CType(Me(Me.tableTransportadora_NFe.ControleCadTranspColumn),Integer)
            End Get
            Set
                Me(Me.tableTransportadora_NFe.ControleCadTranspColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CNPJCadTransp As String
            Get
                Try 
                    Return CType(Me(Me.tableTransportadora_NFe.CNPJCadTranspColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CNPJCadTransp' na tabela 'Transportadora_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransportadora_NFe.CNPJCadTranspColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NomeCadTransp As String
            Get
                Try 
                    Return CType(Me(Me.tableTransportadora_NFe.NomeCadTranspColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NomeCadTransp' na tabela 'Transportadora_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransportadora_NFe.NomeCadTranspColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IECadTransp As String
            Get
                Try 
                    Return CType(Me(Me.tableTransportadora_NFe.IECadTranspColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'IECadTransp' na tabela 'Transportadora_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransportadora_NFe.IECadTranspColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EnderecoCadTransp As String
            Get
                Try 
                    Return CType(Me(Me.tableTransportadora_NFe.EnderecoCadTranspColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'EnderecoCadTransp' na tabela 'Transportadora_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransportadora_NFe.EnderecoCadTranspColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MunicipioCadTransp As String
            Get
                Try 
                    Return CType(Me(Me.tableTransportadora_NFe.MunicipioCadTranspColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'MunicipioCadTransp' na tabela 'Transportadora_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransportadora_NFe.MunicipioCadTranspColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UFCadTransp As String
            Get
                Try 
                    Return CType(Me(Me.tableTransportadora_NFe.UFCadTranspColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'UFCadTransp' na tabela 'Transportadora_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransportadora_NFe.UFCadTranspColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PlacaVeicCadTransp As String
            Get
                Try 
                    Return CType(Me(Me.tableTransportadora_NFe.PlacaVeicCadTranspColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PlacaVeicCadTransp' na tabela 'Transportadora_NFe' é DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransportadora_NFe.PlacaVeicCadTranspColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UFVeicCadTransp As String
            Get
                Try 
                    Return CType(Me(Me.tableTransportadora_NFe.UFVeicCadTranspColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'UFVeicCadTransp' na tabela 'Transportadora_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransportadora_NFe.UFVeicCadTranspColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RNTCVeicCadTransp As String
            Get
                Try 
                    Return CType(Me(Me.tableTransportadora_NFe.RNTCVeicCadTranspColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'RNTCVeicCadTransp' na tabela 'Transportadora_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransportadora_NFe.RNTCVeicCadTranspColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qVolumesVolCadTransp As Double
            Get
                Try 
                    Return CType(Me(Me.tableTransportadora_NFe.qVolumesVolCadTranspColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'qVolumesVolCadTransp' na tabela 'Transportadora_NFe' é DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransportadora_NFe.qVolumesVolCadTranspColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EspecieVolCadTransp As String
            Get
                Try 
                    Return CType(Me(Me.tableTransportadora_NFe.EspecieVolCadTranspColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'EspecieVolCadTransp' na tabela 'Transportadora_NFe' é DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransportadora_NFe.EspecieVolCadTranspColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarcaVolCadTransp As String
            Get
                Try 
                    Return CType(Me(Me.tableTransportadora_NFe.MarcaVolCadTranspColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'MarcaVolCadTransp' na tabela 'Transportadora_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransportadora_NFe.MarcaVolCadTranspColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nVolumesCadTransp As Double
            Get
                Try 
                    Return CType(Me(Me.tableTransportadora_NFe.nVolumesCadTranspColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nVolumesCadTransp' na tabela 'Transportadora_NFe' é DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTransportadora_NFe.nVolumesCadTranspColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PesoLiqCadTransp As String
            Get
                Try 
                    Return CType(Me(Me.tableTransportadora_NFe.PesoLiqCadTranspColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PesoLiqCadTransp' na tabela 'Transportadora_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransportadora_NFe.PesoLiqCadTranspColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PesoBrutoCadTransp As String
            Get
                Try 
                    Return CType(Me(Me.tableTransportadora_NFe.PesoBrutoCadTranspColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PesoBrutoCadTransp' na tabela 'Transportadora_NFe' é DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransportadora_NFe.PesoBrutoCadTranspColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCNPJCadTranspNull() As Boolean
            Return Me.IsNull(Me.tableTransportadora_NFe.CNPJCadTranspColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCNPJCadTranspNull()
            Me(Me.tableTransportadora_NFe.CNPJCadTranspColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNomeCadTranspNull() As Boolean
            Return Me.IsNull(Me.tableTransportadora_NFe.NomeCadTranspColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNomeCadTranspNull()
            Me(Me.tableTransportadora_NFe.NomeCadTranspColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIECadTranspNull() As Boolean
            Return Me.IsNull(Me.tableTransportadora_NFe.IECadTranspColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIECadTranspNull()
            Me(Me.tableTransportadora_NFe.IECadTranspColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEnderecoCadTranspNull() As Boolean
            Return Me.IsNull(Me.tableTransportadora_NFe.EnderecoCadTranspColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEnderecoCadTranspNull()
            Me(Me.tableTransportadora_NFe.EnderecoCadTranspColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMunicipioCadTranspNull() As Boolean
            Return Me.IsNull(Me.tableTransportadora_NFe.MunicipioCadTranspColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMunicipioCadTranspNull()
            Me(Me.tableTransportadora_NFe.MunicipioCadTranspColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUFCadTranspNull() As Boolean
            Return Me.IsNull(Me.tableTransportadora_NFe.UFCadTranspColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUFCadTranspNull()
            Me(Me.tableTransportadora_NFe.UFCadTranspColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPlacaVeicCadTranspNull() As Boolean
            Return Me.IsNull(Me.tableTransportadora_NFe.PlacaVeicCadTranspColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPlacaVeicCadTranspNull()
            Me(Me.tableTransportadora_NFe.PlacaVeicCadTranspColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUFVeicCadTranspNull() As Boolean
            Return Me.IsNull(Me.tableTransportadora_NFe.UFVeicCadTranspColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUFVeicCadTranspNull()
            Me(Me.tableTransportadora_NFe.UFVeicCadTranspColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRNTCVeicCadTranspNull() As Boolean
            Return Me.IsNull(Me.tableTransportadora_NFe.RNTCVeicCadTranspColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRNTCVeicCadTranspNull()
            Me(Me.tableTransportadora_NFe.RNTCVeicCadTranspColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqVolumesVolCadTranspNull() As Boolean
            Return Me.IsNull(Me.tableTransportadora_NFe.qVolumesVolCadTranspColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqVolumesVolCadTranspNull()
            Me(Me.tableTransportadora_NFe.qVolumesVolCadTranspColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEspecieVolCadTranspNull() As Boolean
            Return Me.IsNull(Me.tableTransportadora_NFe.EspecieVolCadTranspColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEspecieVolCadTranspNull()
            Me(Me.tableTransportadora_NFe.EspecieVolCadTranspColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMarcaVolCadTranspNull() As Boolean
            Return Me.IsNull(Me.tableTransportadora_NFe.MarcaVolCadTranspColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMarcaVolCadTranspNull()
            Me(Me.tableTransportadora_NFe.MarcaVolCadTranspColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsnVolumesCadTranspNull() As Boolean
            Return Me.IsNull(Me.tableTransportadora_NFe.nVolumesCadTranspColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetnVolumesCadTranspNull()
            Me(Me.tableTransportadora_NFe.nVolumesCadTranspColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPesoLiqCadTranspNull() As Boolean
            Return Me.IsNull(Me.tableTransportadora_NFe.PesoLiqCadTranspColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPesoLiqCadTranspNull()
            Me(Me.tableTransportadora_NFe.PesoLiqCadTranspColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPesoBrutoCadTranspNull() As Boolean
            Return Me.IsNull(Me.tableTransportadora_NFe.PesoBrutoCadTranspColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPesoBrutoCadTranspNull()
            Me(Me.tableTransportadora_NFe.PesoBrutoCadTranspColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class IBPTAX_NFeRow
        Inherits Global.System.Data.DataRow
        
        Private tableIBPTAX_NFe As IBPTAX_NFeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIBPTAX_NFe = CType(Me.Table,IBPTAX_NFeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Codigo As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIBPTAX_NFe.CodigoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'Codigo' na tabela 'IBPTAX_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIBPTAX_NFe.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ex As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIBPTAX_NFe.ExColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'Ex' na tabela 'IBPTAX_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIBPTAX_NFe.ExColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Tipo As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIBPTAX_NFe.TipoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'Tipo' na tabela 'IBPTAX_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIBPTAX_NFe.TipoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
