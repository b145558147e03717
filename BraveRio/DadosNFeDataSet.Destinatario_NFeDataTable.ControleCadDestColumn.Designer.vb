Option Strict Off
Option Explicit On

Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Destinatario_NFeDataTable
        Inherits Global.System.Data.TypedTableBase(Of Destinatario_NFeRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ControleCadDestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControleCadDest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CNPJCadDestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCNPJCadDest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NomeCadDestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeCadDest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LogradouroCadDestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogradouroCadDest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NumeroCadDestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroCadDest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ComplementoCadDestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComplementoCadDest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BairroCadDestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBairroCadDest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodMunCadDestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodMunCadDest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MunicipioCadDestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMunicipioCadDest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UFCadDestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUFCadDest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CepCadDestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCepCadDest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodPaisCadDestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodPaisCadDest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NomePaisCadDestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomePaisCadDest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FoneCadDestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoneCadDest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IndInscricaoEstadualCadDestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndInscricaoEstadualCadDest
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
        Public ReadOnly Property InscricaoEstadualSFCadDestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInscricaoEstadualSFCadDest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IncricaoMunicipalCadDestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncricaoMunicipalCadDest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmailCadDestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmailCadDest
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Destinatario_NFeRow
            Get
                Return CType(Me.Rows(index),Destinatario_NFeRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Destinatario_NFeRowChanging As Destinatario_NFeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Destinatario_NFeRowChanged As Destinatario_NFeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Destinatario_NFeRowDeleting As Destinatario_NFeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Destinatario_NFeRowDeleted As Destinatario_NFeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddDestinatario_NFeRow(ByVal row As Destinatario_NFeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddDestinatario_NFeRow( _
                    ByVal CNPJCadDest As String,  _
                    ByVal NomeCadDest As String,  _
                    ByVal LogradouroCadDest As String,  _
                    ByVal NumeroCadDest As String,  _
                    ByVal ComplementoCadDest As String,  _
                    ByVal BairroCadDest As String,  _
                    ByVal CodMunCadDest As String,  _
                    ByVal MunicipioCadDest As String,  _
                    ByVal UFCadDest As String,  _
                    ByVal CepCadDest As String,  _
                    ByVal CodPaisCadDest As String,  _
                    ByVal NomePaisCadDest As String,  _
                    ByVal FoneCadDest As String,  _
                    ByVal IndInscricaoEstadualCadDest As String,  _
                    ByVal InscricaoEstadualCadDest As String,  _
                    ByVal InscricaoEstadualSFCadDest As String,  _
                    ByVal IncricaoMunicipalCadDest As String,  _
                    ByVal EmailCadDest As String) As Destinatario_NFeRow
            Dim resultRow As Destinatario_NFeRow = CType(Me.NewRow,Destinatario_NFeRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CNPJCadDest, NomeCadDest, LogradouroCadDest, NumeroCadDest, ComplementoCadDest, BairroCadDest, CodMunCadDest, MunicipioCadDest, UFCadDest, CepCadDest, CodPaisCadDest, NomePaisCadDest, FoneCadDest, IndInscricaoEstadualCadDest, InscricaoEstadualCadDest, InscricaoEstadualSFCadDest, IncricaoMunicipalCadDest, EmailCadDest}
            resultRow.ItemArray = columnValuesArray
            Me.Rows.Add(resultRow)
            Return resultRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByControleCadDest(ByVal ControleCadDest As Integer) As Destinatario_NFeRow
            Return CType(Me.Rows.Find(New Object() {ControleCadDest}),Destinatario_NFeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Destinatario_NFeDataTable = CType(MyBase.Clone,Destinatario_NFeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Destinatario_NFeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnControleCadDest = MyBase.Columns("ControleCadDest")
            Me.columnCNPJCadDest = MyBase.Columns("CNPJCadDest")
            Me.columnNomeCadDest = MyBase.Columns("NomeCadDest")
            Me.columnLogradouroCadDest = MyBase.Columns("LogradouroCadDest")
            Me.columnNumeroCadDest = MyBase.Columns("NumeroCadDest")
            Me.columnComplementoCadDest = MyBase.Columns("ComplementoCadDest")
            Me.columnBairroCadDest = MyBase.Columns("BairroCadDest")
            Me.columnCodMunCadDest = MyBase.Columns("CodMunCadDest")
            Me.columnMunicipioCadDest = MyBase.Columns("MunicipioCadDest")
            Me.columnUFCadDest = MyBase.Columns("UFCadDest")
            Me.columnCepCadDest = MyBase.Columns("CepCadDest")
            Me.columnCodPaisCadDest = MyBase.Columns("CodPaisCadDest")
            Me.columnNomePaisCadDest = MyBase.Columns("NomePaisCadDest")
            Me.columnFoneCadDest = MyBase.Columns("FoneCadDest")
            Me.columnIndInscricaoEstadualCadDest = MyBase.Columns("IndInscricaoEstadualCadDest")
            Me.columnInscricaoEstadualCadDest = MyBase.Columns("InscricaoEstadualCadDest")
            Me.columnInscricaoEstadualSFCadDest = MyBase.Columns("InscricaoEstadualSFCadDest")
            Me.columnIncricaoMunicipalCadDest = MyBase.Columns("IncricaoMunicipalCadDest")
            Me.columnEmailCadDest = MyBase.Columns("EmailCadDest")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnControleCadDest = New Global.System.Data.DataColumn("ControleCadDest", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControleCadDest)
            Me.columnCNPJCadDest = New Global.System.Data.DataColumn("CNPJCadDest", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCNPJCadDest)
            Me.columnNomeCadDest = New Global.System.Data.DataColumn("NomeCadDest", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeCadDest)
            Me.columnLogradouroCadDest = New Global.System.Data.DataColumn("LogradouroCadDest", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogradouroCadDest)
            Me.columnNumeroCadDest = New Global.System.Data.DataColumn("NumeroCadDest", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroCadDest)
            Me.columnComplementoCadDest = New Global.System.Data.DataColumn("ComplementoCadDest", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComplementoCadDest)
            Me.columnBairroCadDest = New Global.System.Data.DataColumn("BairroCadDest", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBairroCadDest)
            Me.columnCodMunCadDest = New Global.System.Data.DataColumn("CodMunCadDest", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodMunCadDest)
            Me.columnMunicipioCadDest = New Global.System.Data.DataColumn("MunicipioCadDest", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMunicipioCadDest)
            Me.columnUFCadDest = New Global.System.Data.DataColumn("UFCadDest", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUFCadDest)
            Me.columnCepCadDest = New Global.System.Data.DataColumn("CepCadDest", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCepCadDest)
            Me.columnCodPaisCadDest = New Global.System.Data.DataColumn("CodPaisCadDest", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodPaisCadDest)
            Me.columnNomePaisCadDest = New Global.System.Data.DataColumn("NomePaisCadDest", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomePaisCadDest)
            Me.columnFoneCadDest = New Global.System.Data.DataColumn("FoneCadDest", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFoneCadDest)
            Me.columnIndInscricaoEstadualCadDest = New Global.System.Data.DataColumn("IndInscricaoEstadualCadDest", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndInscricaoEstadualCadDest)
            Me.columnInscricaoEstadualCadDest = New Global.System.Data.DataColumn("InscricaoEstadualCadDest", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInscricaoEstadualCadDest)
            Me.columnInscricaoEstadualSFCadDest = New Global.System.Data.DataColumn("InscricaoEstadualSFCadDest", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInscricaoEstadualSFCadDest)
            Me.columnIncricaoMunicipalCadDest = New Global.System.Data.DataColumn("IncricaoMunicipalCadDest", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncricaoMunicipalCadDest)
            Me.columnEmailCadDest = New Global.System.Data.DataColumn("EmailCadDest", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailCadDest)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnControleCadDest}, true))
            Me.columnControleCadDest.AutoIncrement = true
            Me.columnControleCadDest.AutoIncrementSeed = -1
            Me.columnControleCadDest.AutoIncrementStep = -1
            Me.columnControleCadDest.AllowDBNull = false
            Me.columnControleCadDest.ReadOnly = true
            Me.columnControleCadDest.Unique = true
            Me.columnCNPJCadDest.MaxLength = 18
            Me.columnNomeCadDest.MaxLength = 500
            Me.columnLogradouroCadDest.MaxLength = 100
            Me.columnNumeroCadDest.MaxLength = 10
            Me.columnComplementoCadDest.MaxLength = 100
            Me.columnBairroCadDest.MaxLength = 50
            Me.columnCodMunCadDest.MaxLength = 20
            Me.columnMunicipioCadDest.MaxLength = 50
            Me.columnUFCadDest.MaxLength = 2
            Me.columnCepCadDest.MaxLength = 12
            Me.columnCodPaisCadDest.MaxLength = 6
            Me.columnNomePaisCadDest.MaxLength = 50
            Me.columnFoneCadDest.MaxLength = 12
            Me.columnIndInscricaoEstadualCadDest.MaxLength = 10
            Me.columnInscricaoEstadualCadDest.MaxLength = 10
            Me.columnInscricaoEstadualSFCadDest.MaxLength = 12
            Me.columnIncricaoMunicipalCadDest.MaxLength = 12
            Me.columnEmailCadDest.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewDestinatario_NFeRow() As Destinatario_NFeRow
            Return CType(Me.NewRow,Destinatario_NFeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Destinatario_NFeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Destinatario_NFeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Destinatario_NFeRowChanged(Me, New Destinatario_NFeRowChangeEvent(CType(e.Row,Destinatario_NFeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Destinatario_NFeRowChanging(Me, New Destinatario_NFeRowChangeEvent(CType(e.Row,Destinatario_NFeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Destinatario_NFeRowDeleted(Me, New Destinatario_NFeRowChangeEvent(CType(e.Row,Destinatario_NFeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Destinatario_NFeRowDeleting(Me, New Destinatario_NFeRowChangeEvent(CType(e.Row,Destinatario_NFeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveDestinatario_NFeRow(ByVal row As Destinatario_NFeRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
