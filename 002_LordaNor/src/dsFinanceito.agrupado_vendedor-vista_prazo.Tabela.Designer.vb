Option Strict Off
Option Explicit On

Partial Public Class dsFinanceito
    Inherits Global.System.Data.DataSet
    
    Partial Public Class agrupado_vendedorDataTable
        Inherits Global.System.Data.TypedTableBase(Of agrupado_vendedorRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event agrupado_vendedorRowDeleted As agrupado_vendedorRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addagrupado_vendedorRow(ByVal row As agrupado_vendedorRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addagrupado_vendedorRow( _
                    ByVal qtde_total As Integer,  _
                    ByVal qtde_vendas As Integer,  _
                    ByVal valor_total As Decimal,  _
                    ByVal cod_vendedor As Integer,  _
                    ByVal valor_PA As Decimal,  _
                    ByVal valor_TM As Decimal,  _
                    ByVal meta As Decimal,  _
                    ByVal qtde_totalsemtroca As Integer,  _
                    ByVal qtde_vendassemtroca As Integer,  _
                    ByVal pecas As Integer,  _
                    ByVal atendimentos As Integer,  _
                    ByVal vendas As Decimal,  _
                    ByVal valor_basecalculo As Decimal,  _
                    ByVal salariobase As Decimal,  _
                    ByVal premio As Decimal,  _
                    ByVal premioe As Decimal,  _
                    ByVal ppa As Decimal,  _
                    ByVal ppae As Decimal,  _
                    ByVal ptm As Decimal,  _
                    ByVal ptme As Decimal,  _
                    ByVal ppecas As Decimal,  _
                    ByVal ppecase As Decimal,  _
                    ByVal patende As Decimal,  _
                    ByVal patendee As Decimal,  _
                    ByVal pponta As Decimal,  _
                    ByVal ppontae As Decimal,  _
                    ByVal ptotal As Decimal,  _
                    ByVal valorpagar As Decimal,  _
                    ByVal mediacomissao As Decimal,  _
                    ByVal colocacao As Integer,  _
                    ByVal percentualmeta As Decimal,  _
                    ByVal complemento_salarial As Decimal,  _
                    ByVal complemento_comissao As Decimal,  _
                    ByVal valor_comissao As Decimal,  _
                    ByVal cod_loja As Integer,  _
                    ByVal anomes As String,  _
                    ByVal desconto_total As Decimal) As agrupado_vendedorRow
            Dim rowagrupado_vendedorRow As agrupado_vendedorRow = CType(Me.NewRow,agrupado_vendedorRow)
            Dim columnValuesArray() As Object = New Object() {qtde_total, qtde_vendas, valor_total, cod_vendedor, valor_PA, valor_TM, meta, qtde_totalsemtroca, qtde_vendassemtroca, pecas, atendimentos, vendas, valor_basecalculo, salariobase, premio, premioe, ppa, ppae, ptm, ptme, ppecas, ppecase, patende, patendee, pponta, ppontae, ptotal, valorpagar, mediacomissao, colocacao, percentualmeta, complemento_salarial, complemento_comissao, valor_comissao, cod_loja, anomes, desconto_total}
            rowagrupado_vendedorRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowagrupado_vendedorRow)
            Return rowagrupado_vendedorRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As agrupado_vendedorDataTable = CType(MyBase.Clone,agrupado_vendedorDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New agrupado_vendedorDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqtde_total = MyBase.Columns("qtde_total")
            Me.columnqtde_vendas = MyBase.Columns("qtde_vendas")
            Me.columnvalor_total = MyBase.Columns("valor_total")
            Me.columncod_vendedor = MyBase.Columns("cod_vendedor")
            Me.columnvalor_PA = MyBase.Columns("valor_PA")
            Me.columnvalor_TM = MyBase.Columns("valor_TM")
            Me.columnmeta = MyBase.Columns("meta")
            Me.columnqtde_totalsemtroca = MyBase.Columns("qtde_totalsemtroca")
            Me.columnqtde_vendassemtroca = MyBase.Columns("qtde_vendassemtroca")
            Me.columnpecas = MyBase.Columns("pecas")
            Me.columnatendimentos = MyBase.Columns("atendimentos")
            Me.columnvendas = MyBase.Columns("vendas")
            Me.columnvalor_basecalculo = MyBase.Columns("valor_basecalculo")
            Me.columnsalariobase = MyBase.Columns("salariobase")
            Me.columnpremio = MyBase.Columns("premio")
            Me.columnpremioe = MyBase.Columns("premioe")
            Me.columnppa = MyBase.Columns("ppa")
            Me.columnppae = MyBase.Columns("ppae")
            Me.columnptm = MyBase.Columns("ptm")
            Me.columnptme = MyBase.Columns("ptme")
            Me.columnppecas = MyBase.Columns("ppecas")
            Me.columnppecase = MyBase.Columns("ppecase")
            Me.columnpatende = MyBase.Columns("patende")
            Me.columnpatendee = MyBase.Columns("patendee")
            Me.columnpponta = MyBase.Columns("pponta")
            Me.columnppontae = MyBase.Columns("ppontae")
            Me.columnptotal = MyBase.Columns("ptotal")
            Me.columnvalorpagar = MyBase.Columns("valorpagar")
            Me.columnmediacomissao = MyBase.Columns("mediacomissao")
            Me.columncolocacao = MyBase.Columns("colocacao")
            Me.columnpercentualmeta = MyBase.Columns("percentualmeta")
            Me.columncomplemento_salarial = MyBase.Columns("complemento_salarial")
            Me.columncomplemento_comissao = MyBase.Columns("complemento_comissao")
            Me.columnvalor_comissao = MyBase.Columns("valor_comissao")
            Me.columncod_loja = MyBase.Columns("cod_loja")
            Me.columnanomes = MyBase.Columns("anomes")
            Me.columndesconto_total = MyBase.Columns("desconto_total")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqtde_total = New Global.System.Data.DataColumn("qtde_total", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqtde_total)
            Me.columnqtde_vendas = New Global.System.Data.DataColumn("qtde_vendas", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqtde_vendas)
            Me.columnvalor_total = New Global.System.Data.DataColumn("valor_total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalor_total)
            Me.columncod_vendedor = New Global.System.Data.DataColumn("cod_vendedor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_vendedor)
            Me.columnvalor_PA = New Global.System.Data.DataColumn("valor_PA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalor_PA)
            Me.columnvalor_TM = New Global.System.Data.DataColumn("valor_TM", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalor_TM)
            Me.columnmeta = New Global.System.Data.DataColumn("meta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmeta)
            Me.columnqtde_totalsemtroca = New Global.System.Data.DataColumn("qtde_totalsemtroca", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqtde_totalsemtroca)
            Me.columnqtde_vendassemtroca = New Global.System.Data.DataColumn("qtde_vendassemtroca", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqtde_vendassemtroca)
            Me.columnpecas = New Global.System.Data.DataColumn("pecas", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpecas)
            Me.columnatendimentos = New Global.System.Data.DataColumn("atendimentos", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnatendimentos)
            Me.columnvendas = New Global.System.Data.DataColumn("vendas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvendas)
            Me.columnvalor_basecalculo = New Global.System.Data.DataColumn("valor_basecalculo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalor_basecalculo)
            Me.columnsalariobase = New Global.System.Data.DataColumn("salariobase", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsalariobase)
            Me.columnpremio = New Global.System.Data.DataColumn("premio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpremio)
            Me.columnpremioe = New Global.System.Data.DataColumn("premioe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpremioe)
            Me.columnppa = New Global.System.Data.DataColumn("ppa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnppa)
            Me.columnppae = New Global.System.Data.DataColumn("ppae", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnppae)
            Me.columnptm = New Global.System.Data.DataColumn("ptm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptm)
            Me.columnptme = New Global.System.Data.DataColumn("ptme", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptme)
            Me.columnppecas = New Global.System.Data.DataColumn("ppecas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnppecas)
            Me.columnppecase = New Global.System.Data.DataColumn("ppecase", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnppecase)
            Me.columnpatende = New Global.System.Data.DataColumn("patende", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatende)
            Me.columnpatendee = New Global.System.Data.DataColumn("patendee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatendee)
            Me.columnpponta = New Global.System.Data.DataColumn("pponta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpponta)
            Me.columnppontae = New Global.System.Data.DataColumn("ppontae", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnppontae)
            Me.columnptotal = New Global.System.Data.DataColumn("ptotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptotal)
            Me.columnvalorpagar = New Global.System.Data.DataColumn("valorpagar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalorpagar)
            Me.columnmediacomissao = New Global.System.Data.DataColumn("mediacomissao", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmediacomissao)
            Me.columncolocacao = New Global.System.Data.DataColumn("colocacao", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolocacao)
            Me.columnpercentualmeta = New Global.System.Data.DataColumn("percentualmeta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpercentualmeta)
            Me.columncomplemento_salarial = New Global.System.Data.DataColumn("complemento_salarial", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomplemento_salarial)
            Me.columncomplemento_comissao = New Global.System.Data.DataColumn("complemento_comissao", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomplemento_comissao)
            Me.columnvalor_comissao = New Global.System.Data.DataColumn("valor_comissao", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalor_comissao)
            Me.columncod_loja = New Global.System.Data.DataColumn("cod_loja", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_loja)
            Me.columnanomes = New Global.System.Data.DataColumn("anomes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnanomes)
            Me.columndesconto_total = New Global.System.Data.DataColumn("desconto_total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesconto_total)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newagrupado_vendedorRow() As agrupado_vendedorRow
            Return CType(Me.NewRow,agrupado_vendedorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New agrupado_vendedorRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(agrupado_vendedorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.agrupado_vendedorRowChangedEvent) Is Nothing) Then
                RaiseEvent agrupado_vendedorRowChanged(Me, New agrupado_vendedorRowChangeEvent(CType(e.Row,agrupado_vendedorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.agrupado_vendedorRowChangingEvent) Is Nothing) Then
                RaiseEvent agrupado_vendedorRowChanging(Me, New agrupado_vendedorRowChangeEvent(CType(e.Row,agrupado_vendedorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.agrupado_vendedorRowDeletedEvent) Is Nothing) Then
                RaiseEvent agrupado_vendedorRowDeleted(Me, New agrupado_vendedorRowChangeEvent(CType(e.Row,agrupado_vendedorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.agrupado_vendedorRowDeletingEvent) Is Nothing) Then
                RaiseEvent agrupado_vendedorRowDeleting(Me, New agrupado_vendedorRowChangeEvent(CType(e.Row,agrupado_vendedorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removeagrupado_vendedorRow(ByVal row As agrupado_vendedorRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsFinanceito = New dsFinanceito()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "agrupado_vendedorDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class vista_prazoDataTable
        Inherits Global.System.Data.TypedTableBase(Of vista_prazoRow)
        
        Private columnvalor_total As Global.System.Data.DataColumn
        
        Private columncod_loja As Global.System.Data.DataColumn
        
        Private columnvalor_vista As Global.System.Data.DataColumn
        
        Private columnvalor_prazo As Global.System.Data.DataColumn
        
        Private columnvalor_basecalculo As Global.System.Data.DataColumn
        
        Private columnvalor_porcentagem As Global.System.Data.DataColumn
        
        Private columnvalor_cartao As Global.System.Data.DataColumn
        
        Private columnporcentagem_cartao As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "vista_prazo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property valor_totalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalor_total
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_lojaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_loja
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property valor_vistaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalor_vista
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property valor_prazoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalor_prazo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property valor_basecalculoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalor_basecalculo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property valor_porcentagemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalor_porcentagem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property valor_cartaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalor_cartao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property porcentagem_cartaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnporcentagem_cartao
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As vista_prazoRow
            Get
                Return CType(Me.Rows(index),vista_prazoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event vista_prazoRowChanging As vista_prazoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event vista_prazoRowChanged As vista_prazoRowChangeEventHandler
        
    End Class
    
End Class
