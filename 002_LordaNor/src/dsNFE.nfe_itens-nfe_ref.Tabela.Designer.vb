Option Strict Off
Option Explicit On

Partial Public Class dsNFE
    Inherits Global.System.Data.DataSet
    
    Partial Public Class nfe_itensDataTable
        Inherits Global.System.Data.TypedTableBase(Of nfe_itensRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addnfe_itensRow(ByVal cod_cabec As Integer, ByVal codigoproduto As String, ByVal descricaoproduto As String, ByVal ncm As String, ByVal unidadeproduto As String, ByVal qtd As Integer, ByVal precobruto As Decimal, ByVal desconto As Decimal, ByVal precoliquido As Decimal, ByVal totalproduto As Decimal, ByVal totalprodutobruto As String, ByVal P_icms_aliquota As Decimal, ByVal P_icms_cst As String, ByVal P_icms_valor As Decimal, ByVal P_ipi_aliquota As Decimal, ByVal P_ipi_cst As String, ByVal P_ipi_valor As Decimal, ByVal P_pis_aliquota As Decimal, ByVal P_pis_cst As String, ByVal P_pis_valor As Decimal, ByVal P_cofins_aliquota As Decimal, ByVal P_cofins_cst As String, ByVal P_cofins_valor As Decimal, ByVal reducaobase As Decimal, ByVal baseicmsunitario As Decimal, ByVal baseicmstotal As Decimal, ByVal voutras As Decimal, ByVal vl_ibpt As Decimal, ByVal origemproduto As String, ByVal codEANnota As String) As nfe_itensRow
            Dim rownfe_itensRow As nfe_itensRow = CType(Me.NewRow,nfe_itensRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, cod_cabec, codigoproduto, descricaoproduto, ncm, unidadeproduto, qtd, precobruto, desconto, precoliquido, totalproduto, totalprodutobruto, P_icms_aliquota, P_icms_cst, P_icms_valor, P_ipi_aliquota, P_ipi_cst, P_ipi_valor, P_pis_aliquota, P_pis_cst, P_pis_valor, P_cofins_aliquota, P_cofins_cst, P_cofins_valor, reducaobase, baseicmsunitario, baseicmstotal, voutras, vl_ibpt, origemproduto, codEANnota}
            rownfe_itensRow.ItemArray = columnValuesArray
            Me.Rows.Add(rownfe_itensRow)
            Return rownfe_itensRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindBycodigo(ByVal codigo As Integer) As nfe_itensRow
            Return CType(Me.Rows.Find(New Object() {codigo}),nfe_itensRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As nfe_itensDataTable = CType(MyBase.Clone,nfe_itensDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New nfe_itensDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columncod_cabec = MyBase.Columns("cod_cabec")
            Me.columncodigoproduto = MyBase.Columns("codigoproduto")
            Me.columndescricaoproduto = MyBase.Columns("descricaoproduto")
            Me.columnncm = MyBase.Columns("ncm")
            Me.columnunidadeproduto = MyBase.Columns("unidadeproduto")
            Me.columnqtd = MyBase.Columns("qtd")
            Me.columnprecobruto = MyBase.Columns("precobruto")
            Me.columndesconto = MyBase.Columns("desconto")
            Me.columnprecoliquido = MyBase.Columns("precoliquido")
            Me.columntotalproduto = MyBase.Columns("totalproduto")
            Me.columntotalprodutobruto = MyBase.Columns("totalprodutobruto")
            Me.columnP_icms_aliquota = MyBase.Columns("P_icms_aliquota")
            Me.columnP_icms_cst = MyBase.Columns("P_icms_cst")
            Me.columnP_icms_valor = MyBase.Columns("P_icms_valor")
            Me.columnP_ipi_aliquota = MyBase.Columns("P_ipi_aliquota")
            Me.columnP_ipi_cst = MyBase.Columns("P_ipi_cst")
            Me.columnP_ipi_valor = MyBase.Columns("P_ipi_valor")
            Me.columnP_pis_aliquota = MyBase.Columns("P_pis_aliquota")
            Me.columnP_pis_cst = MyBase.Columns("P_pis_cst")
            Me.columnP_pis_valor = MyBase.Columns("P_pis_valor")
            Me.columnP_cofins_aliquota = MyBase.Columns("P_cofins_aliquota")
            Me.columnP_cofins_cst = MyBase.Columns("P_cofins_cst")
            Me.columnP_cofins_valor = MyBase.Columns("P_cofins_valor")
            Me.columnreducaobase = MyBase.Columns("reducaobase")
            Me.columnbaseicmsunitario = MyBase.Columns("baseicmsunitario")
            Me.columnbaseicmstotal = MyBase.Columns("baseicmstotal")
            Me.columnvoutras = MyBase.Columns("voutras")
            Me.columnvl_ibpt = MyBase.Columns("vl_ibpt")
            Me.columnorigemproduto = MyBase.Columns("origemproduto")
            Me.columncodEANnota = MyBase.Columns("codEANnota")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columncodigo = New Global.System.Data.DataColumn("codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo)
            Me.columncod_cabec = New Global.System.Data.DataColumn("cod_cabec", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_cabec)
            Me.columncodigoproduto = New Global.System.Data.DataColumn("codigoproduto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigoproduto)
            Me.columndescricaoproduto = New Global.System.Data.DataColumn("descricaoproduto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricaoproduto)
            Me.columnncm = New Global.System.Data.DataColumn("ncm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnncm)
            Me.columnunidadeproduto = New Global.System.Data.DataColumn("unidadeproduto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunidadeproduto)
            Me.columnqtd = New Global.System.Data.DataColumn("qtd", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqtd)
            Me.columnprecobruto = New Global.System.Data.DataColumn("precobruto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprecobruto)
            Me.columndesconto = New Global.System.Data.DataColumn("desconto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesconto)
            Me.columnprecoliquido = New Global.System.Data.DataColumn("precoliquido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprecoliquido)
            Me.columntotalproduto = New Global.System.Data.DataColumn("totalproduto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotalproduto)
            Me.columntotalprodutobruto = New Global.System.Data.DataColumn("totalprodutobruto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotalprodutobruto)
            Me.columnP_icms_aliquota = New Global.System.Data.DataColumn("P_icms_aliquota", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_icms_aliquota)
            Me.columnP_icms_cst = New Global.System.Data.DataColumn("P_icms_cst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_icms_cst)
            Me.columnP_icms_valor = New Global.System.Data.DataColumn("P_icms_valor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_icms_valor)
            Me.columnP_ipi_aliquota = New Global.System.Data.DataColumn("P_ipi_aliquota", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_ipi_aliquota)
            Me.columnP_ipi_cst = New Global.System.Data.DataColumn("P_ipi_cst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_ipi_cst)
            Me.columnP_ipi_valor = New Global.System.Data.DataColumn("P_ipi_valor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_ipi_valor)
            Me.columnP_pis_aliquota = New Global.System.Data.DataColumn("P_pis_aliquota", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_pis_aliquota)
            Me.columnP_pis_cst = New Global.System.Data.DataColumn("P_pis_cst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_pis_cst)
            Me.columnP_pis_valor = New Global.System.Data.DataColumn("P_pis_valor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_pis_valor)
            Me.columnP_cofins_aliquota = New Global.System.Data.DataColumn("P_cofins_aliquota", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_cofins_aliquota)
            Me.columnP_cofins_cst = New Global.System.Data.DataColumn("P_cofins_cst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_cofins_cst)
            Me.columnP_cofins_valor = New Global.System.Data.DataColumn("P_cofins_valor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_cofins_valor)
            Me.columnreducaobase = New Global.System.Data.DataColumn("reducaobase", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreducaobase)
            Me.columnbaseicmsunitario = New Global.System.Data.DataColumn("baseicmsunitario", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbaseicmsunitario)
            Me.columnbaseicmstotal = New Global.System.Data.DataColumn("baseicmstotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbaseicmstotal)
            Me.columnvoutras = New Global.System.Data.DataColumn("voutras", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvoutras)
            Me.columnvl_ibpt = New Global.System.Data.DataColumn("vl_ibpt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvl_ibpt)
            Me.columnorigemproduto = New Global.System.Data.DataColumn("origemproduto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnorigemproduto)
            Me.columncodEANnota = New Global.System.Data.DataColumn("codEANnota", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodEANnota)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncodigo}, true))
            Me.columncodigo.AutoIncrement = true
            Me.columncodigo.AutoIncrementSeed = -1
            Me.columncodigo.AutoIncrementStep = -1
            Me.columncodigo.AllowDBNull = false
            Me.columncodigo.ReadOnly = true
            Me.columncodigo.Unique = true
            Me.columncodigoproduto.DefaultValue = CType("",String)
            Me.columncodigoproduto.MaxLength = 20
            Me.columndescricaoproduto.DefaultValue = CType("",String)
            Me.columnncm.DefaultValue = CType("",String)
            Me.columnncm.MaxLength = 8
            Me.columnunidadeproduto.DefaultValue = CType("PAR",String)
            Me.columnunidadeproduto.MaxLength = 5
            Me.columnqtd.DefaultValue = CType(1,Integer)
            Me.columnprecobruto.DefaultValue = CType(0,Decimal)
            Me.columndesconto.DefaultValue = CType(0,Decimal)
            Me.columnP_icms_aliquota.DefaultValue = CType(0,Decimal)
            Me.columnreducaobase.DefaultValue = CType(0,Decimal)
            Me.columnbaseicmsunitario.DefaultValue = CType(0,Decimal)
            Me.columnvoutras.DefaultValue = CType(0,Decimal)
            Me.columnvl_ibpt.DefaultValue = CType(0,Decimal)
            Me.columnorigemproduto.DefaultValue = CType("0",String)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newnfe_itensRow() As nfe_itensRow
            Return CType(Me.NewRow,nfe_itensRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New nfe_itensRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(nfe_itensRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.nfe_itensRowChangedEvent) Is Nothing) Then
                RaiseEvent nfe_itensRowChanged(Me, New nfe_itensRowChangeEvent(CType(e.Row,nfe_itensRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.nfe_itensRowChangingEvent) Is Nothing) Then
                RaiseEvent nfe_itensRowChanging(Me, New nfe_itensRowChangeEvent(CType(e.Row,nfe_itensRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.nfe_itensRowDeletedEvent) Is Nothing) Then
                RaiseEvent nfe_itensRowDeleted(Me, New nfe_itensRowChangeEvent(CType(e.Row,nfe_itensRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.nfe_itensRowDeletingEvent) Is Nothing) Then
                RaiseEvent nfe_itensRowDeleting(Me, New nfe_itensRowChangeEvent(CType(e.Row,nfe_itensRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removenfe_itensRow(ByVal row As nfe_itensRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsNFE = New dsNFE()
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
            attribute2.FixedValue = "nfe_itensDataTable"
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
    Partial Public Class nfe_refDataTable
        Inherits Global.System.Data.TypedTableBase(Of nfe_refRow)
        
        Private columncodigo As Global.System.Data.DataColumn
        
        Private columncod_cabec As Global.System.Data.DataColumn
        
        Private columnreferencia As Global.System.Data.DataColumn
        
        Private columnrefECF As Global.System.Data.DataColumn
        
        Private columnnECF As Global.System.Data.DataColumn
        
        Private columnnCOO As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "nfe_ref"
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
        Public ReadOnly Property codigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_cabecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_cabec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property referenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreferencia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property refECFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrefECF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nECFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnECF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nCOOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCOO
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As nfe_refRow
            Get
                Return CType(Me.Rows(index),nfe_refRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event nfe_refRowChanging As nfe_refRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event nfe_refRowChanged As nfe_refRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event nfe_refRowDeleting As nfe_refRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event nfe_refRowDeleted As nfe_refRowChangeEventHandler
        
    End Class
    
End Class
