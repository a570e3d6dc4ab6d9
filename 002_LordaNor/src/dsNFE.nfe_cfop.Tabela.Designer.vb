Partial Public Class dsNFE
    Inherits Global.System.Data.DataSet
    
    Partial Public Class nfe_cfopDataTable
        Inherits Global.System.Data.TypedTableBase(Of nfe_cfopRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event nfe_cfopRowDeleting As nfe_cfopRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event nfe_cfopRowDeleted As nfe_cfopRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addnfe_cfopRow(ByVal row As nfe_cfopRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addnfe_cfopRow( _
                    ByVal codigo As Integer,  _
                    ByVal descricao As String,  _
                    ByVal natureza As String,  _
                    ByVal devolucao As Boolean,  _
                    ByVal N_icms_aliquota As Decimal,  _
                    ByVal N_icms_cst As String,  _
                    ByVal N_ipi_aliquota As Decimal,  _
                    ByVal N_ipi_cst As String,  _
                    ByVal N_pis_aliquota As Decimal,  _
                    ByVal N_pis_cst As String,  _
                    ByVal N_cofins_aliquota As Decimal,  _
                    ByVal N_cofins_cst As String,  _
                    ByVal S_icms_aliquota As Decimal,  _
                    ByVal S_icms_cst As String,  _
                    ByVal S_ipi_aliquota As Decimal,  _
                    ByVal S_ipi_cst As String,  _
                    ByVal S_pis_aliquota As Decimal,  _
                    ByVal S_pis_cst As String,  _
                    ByVal S_cofins_aliquota As Decimal,  _
                    ByVal S_cofins_cst As String,  _
                    ByVal entrada As Boolean,  _
                    ByVal optBaseNormalICMS As Integer,  _
                    ByVal optBaseNormalIPI As Integer,  _
                    ByVal optBaseNormalPIS As Integer,  _
                    ByVal optBaseNormalCOFINS As Integer,  _
                    ByVal optBaseSimplesICMS As Integer,  _
                    ByVal optBaseSimplesIPI As Integer,  _
                    ByVal optBaseSimplesPIS As Integer,  _
                    ByVal optBaseSimplesCOFINS As Integer,  _
                    ByVal optICMSTabelaNormal As Integer,  _
                    ByVal optICMSTabelaSimples As Integer) As nfe_cfopRow
            Dim rownfe_cfopRow As nfe_cfopRow = CType(Me.NewRow,nfe_cfopRow)
            Dim columnValuesArray() As Object = New Object() {codigo, descricao, natureza, devolucao, N_icms_aliquota, N_icms_cst, N_ipi_aliquota, N_ipi_cst, N_pis_aliquota, N_pis_cst, N_cofins_aliquota, N_cofins_cst, S_icms_aliquota, S_icms_cst, S_ipi_aliquota, S_ipi_cst, S_pis_aliquota, S_pis_cst, S_cofins_aliquota, S_cofins_cst, entrada, optBaseNormalICMS, optBaseNormalIPI, optBaseNormalPIS, optBaseNormalCOFINS, optBaseSimplesICMS, optBaseSimplesIPI, optBaseSimplesPIS, optBaseSimplesCOFINS, optICMSTabelaNormal, optICMSTabelaSimples}
            rownfe_cfopRow.ItemArray = columnValuesArray
            Me.Rows.Add(rownfe_cfopRow)
            Return rownfe_cfopRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As nfe_cfopDataTable = CType(MyBase.Clone,nfe_cfopDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New nfe_cfopDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columndescricao = MyBase.Columns("descricao")
            Me.columnnatureza = MyBase.Columns("natureza")
            Me.columndevolucao = MyBase.Columns("devolucao")
            Me.columnN_icms_aliquota = MyBase.Columns("N_icms_aliquota")
            Me.columnN_icms_cst = MyBase.Columns("N_icms_cst")
            Me.columnN_ipi_aliquota = MyBase.Columns("N_ipi_aliquota")
            Me.columnN_ipi_cst = MyBase.Columns("N_ipi_cst")
            Me.columnN_pis_aliquota = MyBase.Columns("N_pis_aliquota")
            Me.columnN_pis_cst = MyBase.Columns("N_pis_cst")
            Me.columnN_cofins_aliquota = MyBase.Columns("N_cofins_aliquota")
            Me.columnN_cofins_cst = MyBase.Columns("N_cofins_cst")
            Me.columnS_icms_aliquota = MyBase.Columns("S_icms_aliquota")
            Me.columnS_icms_cst = MyBase.Columns("S_icms_cst")
            Me.columnS_ipi_aliquota = MyBase.Columns("S_ipi_aliquota")
            Me.columnS_ipi_cst = MyBase.Columns("S_ipi_cst")
            Me.columnS_pis_aliquota = MyBase.Columns("S_pis_aliquota")
            Me.columnS_pis_cst = MyBase.Columns("S_pis_cst")
            Me.columnS_cofins_aliquota = MyBase.Columns("S_cofins_aliquota")
            Me.columnS_cofins_cst = MyBase.Columns("S_cofins_cst")
            Me.columnentrada = MyBase.Columns("entrada")
            Me.columnoptBaseNormalICMS = MyBase.Columns("optBaseNormalICMS")
            Me.columnoptBaseNormalIPI = MyBase.Columns("optBaseNormalIPI")
            Me.columnoptBaseNormalPIS = MyBase.Columns("optBaseNormalPIS")
            Me.columnoptBaseNormalCOFINS = MyBase.Columns("optBaseNormalCOFINS")
            Me.columnoptBaseSimplesICMS = MyBase.Columns("optBaseSimplesICMS")
            Me.columnoptBaseSimplesIPI = MyBase.Columns("optBaseSimplesIPI")
            Me.columnoptBaseSimplesPIS = MyBase.Columns("optBaseSimplesPIS")
            Me.columnoptBaseSimplesCOFINS = MyBase.Columns("optBaseSimplesCOFINS")
            Me.columnoptICMSTabelaNormal = MyBase.Columns("optICMSTabelaNormal")
            Me.columnoptICMSTabelaSimples = MyBase.Columns("optICMSTabelaSimples")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columncodigo = New Global.System.Data.DataColumn("codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo)
            Me.columndescricao = New Global.System.Data.DataColumn("descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricao)
            Me.columnnatureza = New Global.System.Data.DataColumn("natureza", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnatureza)
            Me.columndevolucao = New Global.System.Data.DataColumn("devolucao", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndevolucao)
            Me.columnN_icms_aliquota = New Global.System.Data.DataColumn("N_icms_aliquota", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_icms_aliquota)
            Me.columnN_icms_cst = New Global.System.Data.DataColumn("N_icms_cst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_icms_cst)
            Me.columnN_ipi_aliquota = New Global.System.Data.DataColumn("N_ipi_aliquota", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_ipi_aliquota)
            Me.columnN_ipi_cst = New Global.System.Data.DataColumn("N_ipi_cst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_ipi_cst)
            Me.columnN_pis_aliquota = New Global.System.Data.DataColumn("N_pis_aliquota", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_pis_aliquota)
            Me.columnN_pis_cst = New Global.System.Data.DataColumn("N_pis_cst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_pis_cst)
            Me.columnN_cofins_aliquota = New Global.System.Data.DataColumn("N_cofins_aliquota", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_cofins_aliquota)
            Me.columnN_cofins_cst = New Global.System.Data.DataColumn("N_cofins_cst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_cofins_cst)
            Me.columnS_icms_aliquota = New Global.System.Data.DataColumn("S_icms_aliquota", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS_icms_aliquota)
            Me.columnS_icms_cst = New Global.System.Data.DataColumn("S_icms_cst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS_icms_cst)
            Me.columnS_ipi_aliquota = New Global.System.Data.DataColumn("S_ipi_aliquota", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS_ipi_aliquota)
            Me.columnS_ipi_cst = New Global.System.Data.DataColumn("S_ipi_cst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS_ipi_cst)
            Me.columnS_pis_aliquota = New Global.System.Data.DataColumn("S_pis_aliquota", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS_pis_aliquota)
            Me.columnS_pis_cst = New Global.System.Data.DataColumn("S_pis_cst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS_pis_cst)
            Me.columnS_cofins_aliquota = New Global.System.Data.DataColumn("S_cofins_aliquota", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS_cofins_aliquota)
            Me.columnS_cofins_cst = New Global.System.Data.DataColumn("S_cofins_cst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS_cofins_cst)
            Me.columnentrada = New Global.System.Data.DataColumn("entrada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnentrada)
            Me.columnoptBaseNormalICMS = New Global.System.Data.DataColumn("optBaseNormalICMS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptBaseNormalICMS)
            Me.columnoptBaseNormalIPI = New Global.System.Data.DataColumn("optBaseNormalIPI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptBaseNormalIPI)
            Me.columnoptBaseNormalPIS = New Global.System.Data.DataColumn("optBaseNormalPIS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptBaseNormalPIS)
            Me.columnoptBaseNormalCOFINS = New Global.System.Data.DataColumn("optBaseNormalCOFINS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptBaseNormalCOFINS)
            Me.columnoptBaseSimplesICMS = New Global.System.Data.DataColumn("optBaseSimplesICMS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptBaseSimplesICMS)
            Me.columnoptBaseSimplesIPI = New Global.System.Data.DataColumn("optBaseSimplesIPI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptBaseSimplesIPI)
            Me.columnoptBaseSimplesPIS = New Global.System.Data.DataColumn("optBaseSimplesPIS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptBaseSimplesPIS)
            Me.columnoptBaseSimplesCOFINS = New Global.System.Data.DataColumn("optBaseSimplesCOFINS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptBaseSimplesCOFINS)
            Me.columnoptICMSTabelaNormal = New Global.System.Data.DataColumn("optICMSTabelaNormal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptICMSTabelaNormal)
            Me.columnoptICMSTabelaSimples = New Global.System.Data.DataColumn("optICMSTabelaSimples", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptICMSTabelaSimples)
            Me.columncodigo.AllowDBNull = false
            Me.columndescricao.MaxLength = 40
            Me.columnnatureza.MaxLength = 60
            Me.columnN_icms_cst.MaxLength = 5
            Me.columnN_ipi_cst.MaxLength = 5
            Me.columnN_pis_cst.MaxLength = 5
            Me.columnN_cofins_cst.MaxLength = 5
            Me.columnS_icms_cst.MaxLength = 5
            Me.columnS_ipi_cst.MaxLength = 5
            Me.columnS_pis_cst.MaxLength = 5
            Me.columnS_cofins_cst.MaxLength = 5
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newnfe_cfopRow() As nfe_cfopRow
            Return CType(Me.NewRow,nfe_cfopRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New nfe_cfopRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(nfe_cfopRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.nfe_cfopRowChangedEvent) Is Nothing) Then
                RaiseEvent nfe_cfopRowChanged(Me, New nfe_cfopRowChangeEvent(CType(e.Row,nfe_cfopRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.nfe_cfopRowChangingEvent) Is Nothing) Then
                RaiseEvent nfe_cfopRowChanging(Me, New nfe_cfopRowChangeEvent(CType(e.Row,nfe_cfopRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.nfe_cfopRowDeletedEvent) Is Nothing) Then
                RaiseEvent nfe_cfopRowDeleted(Me, New nfe_cfopRowChangeEvent(CType(e.Row,nfe_cfopRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.nfe_cfopRowDeletingEvent) Is Nothing) Then
                RaiseEvent nfe_cfopRowDeleting(Me, New nfe_cfopRowChangeEvent(CType(e.Row,nfe_cfopRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removenfe_cfopRow(ByVal row As nfe_cfopRow)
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
            attribute2.FixedValue = "nfe_cfopDataTable"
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
    Partial Public Class nfe_finalidadeDataTable
        Inherits Global.System.Data.TypedTableBase(Of nfe_finalidadeRow)
        
        Private columncodigo As Global.System.Data.DataColumn
        
        Private columndescricao As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "nfe_finalidade"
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
        Public ReadOnly Property descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescricao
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As nfe_finalidadeRow
            Get
                Return CType(Me.Rows(index),nfe_finalidadeRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event nfe_finalidadeRowChanging As nfe_finalidadeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event nfe_finalidadeRowChanged As nfe_finalidadeRowChangeEventHandler
        
    End Class
    
End Class
