Option Strict Off
Option Explicit On

Partial Public Class dsNFE
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablenfe_regime = CType(MyBase.Tables("nfe_regime"),nfe_regimeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablenfe_regime) Is Nothing) Then
                Me.tablenfe_regime.InitVars
            End If
        End If
        Me.tableendereco_exibe = CType(MyBase.Tables("endereco_exibe"),endereco_exibeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableendereco_exibe) Is Nothing) Then
                Me.tableendereco_exibe.InitVars
            End If
        End If
        Me.tableloja = CType(MyBase.Tables("loja"),lojaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableloja) Is Nothing) Then
                Me.tableloja.InitVars
            End If
        End If
        Me.tablenfe_transportadora = CType(MyBase.Tables("nfe_transportadora"),nfe_transportadoraDataTable)
        If (initTable = true) Then
            If (Not (Me.tablenfe_transportadora) Is Nothing) Then
                Me.tablenfe_transportadora.InitVars
            End If
        End If
        Me.tablenfe_destino = CType(MyBase.Tables("nfe_destino"),nfe_destinoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablenfe_destino) Is Nothing) Then
                Me.tablenfe_destino.InitVars
            End If
        End If
        Me.tablenfe_cabec = CType(MyBase.Tables("nfe_cabec"),nfe_cabecDataTable)
        If (initTable = true) Then
            If (Not (Me.tablenfe_cabec) Is Nothing) Then
                Me.tablenfe_cabec.InitVars
            End If
        End If
        Me.tablenfe_status = CType(MyBase.Tables("nfe_status"),nfe_statusDataTable)
        If (initTable = true) Then
            If (Not (Me.tablenfe_status) Is Nothing) Then
                Me.tablenfe_status.InitVars
            End If
        End If
        Me.tablebusca_fornecedor = CType(MyBase.Tables("busca_fornecedor"),busca_fornecedorDataTable)
        If (initTable = true) Then
            If (Not (Me.tablebusca_fornecedor) Is Nothing) Then
                Me.tablebusca_fornecedor.InitVars
            End If
        End If
        Me.tablenfe_frete = CType(MyBase.Tables("nfe_frete"),nfe_freteDataTable)
        If (initTable = true) Then
            If (Not (Me.tablenfe_frete) Is Nothing) Then
                Me.tablenfe_frete.InitVars
            End If
        End If
        Me.tablenfe_itens = CType(MyBase.Tables("nfe_itens"),nfe_itensDataTable)
        If (initTable = true) Then
            If (Not (Me.tablenfe_itens) Is Nothing) Then
                Me.tablenfe_itens.InitVars
            End If
        End If
        Me.tablenfe_ref = CType(MyBase.Tables("nfe_ref"),nfe_refDataTable)
        If (initTable = true) Then
            If (Not (Me.tablenfe_ref) Is Nothing) Then
                Me.tablenfe_ref.InitVars
            End If
        End If
        Me.tablenfe_cfop = CType(MyBase.Tables("nfe_cfop"),nfe_cfopDataTable)
        If (initTable = true) Then
            If (Not (Me.tablenfe_cfop) Is Nothing) Then
                Me.tablenfe_cfop.InitVars
            End If
        End If
        Me.tablenfe_finalidade = CType(MyBase.Tables("nfe_finalidade"),nfe_finalidadeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablenfe_finalidade) Is Nothing) Then
                Me.tablenfe_finalidade.InitVars
            End If
        End If
        Me.tablenfe_copiaritens = CType(MyBase.Tables("nfe_copiaritens"),nfe_copiaritensDataTable)
        If (initTable = true) Then
            If (Not (Me.tablenfe_copiaritens) Is Nothing) Then
                Me.tablenfe_copiaritens.InitVars
            End If
        End If
        Me.tablenfe_ajusteimpostos = CType(MyBase.Tables("nfe_ajusteimpostos"),nfe_ajusteimpostosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablenfe_ajusteimpostos) Is Nothing) Then
                Me.tablenfe_ajusteimpostos.InitVars
            End If
        End If
        Me.tablenfe_itenseditarlivre = CType(MyBase.Tables("nfe_itenseditarlivre"),nfe_itenseditarlivreDataTable)
        If (initTable = true) Then
            If (Not (Me.tablenfe_itenseditarlivre) Is Nothing) Then
                Me.tablenfe_itenseditarlivre.InitVars
            End If
        End If
        Me.tablenfe_cabeceditarlivre = CType(MyBase.Tables("nfe_cabeceditarlivre"),nfe_cabeceditarlivreDataTable)
        If (initTable = true) Then
            If (Not (Me.tablenfe_cabeceditarlivre) Is Nothing) Then
                Me.tablenfe_cabeceditarlivre.InitVars
            End If
        End If
        Me.tablenfe_autorizados = CType(MyBase.Tables("nfe_autorizados"),nfe_autorizadosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablenfe_autorizados) Is Nothing) Then
                Me.tablenfe_autorizados.InitVars
            End If
        End If
        Me.tablenfe_permissaocredito = CType(MyBase.Tables("nfe_permissaocredito"),nfe_permissaocreditoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablenfe_permissaocredito) Is Nothing) Then
                Me.tablenfe_permissaocredito.InitVars
            End If
        End If
        Me.tablenfe_emissordetalhado = CType(MyBase.Tables("nfe_emissordetalhado"),nfe_emissordetalhadoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablenfe_emissordetalhado) Is Nothing) Then
                Me.tablenfe_emissordetalhado.InitVars
            End If
        End If
        Me.tablenfe_cabeclinks = CType(MyBase.Tables("nfe_cabeclinks"),nfe_cabeclinksDataTable)
        If (initTable = true) Then
            If (Not (Me.tablenfe_cabeclinks) Is Nothing) Then
                Me.tablenfe_cabeclinks.InitVars
            End If
        End If
        Me.tablenfe_cabecxmltipo = CType(MyBase.Tables("nfe_cabecxmltipo"),nfe_cabecxmltipoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablenfe_cabecxmltipo) Is Nothing) Then
                Me.tablenfe_cabecxmltipo.InitVars
            End If
        End If
        Me.tableNFeEmitidas = CType(MyBase.Tables("NFeEmitidas"),NFeEmitidasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNFeEmitidas) Is Nothing) Then
                Me.tableNFeEmitidas.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsNFE"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsNFE.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablenfe_regime = New nfe_regimeDataTable()
        MyBase.Tables.Add(Me.tablenfe_regime)
        Me.tableendereco_exibe = New endereco_exibeDataTable()
        MyBase.Tables.Add(Me.tableendereco_exibe)
        Me.tableloja = New lojaDataTable()
        MyBase.Tables.Add(Me.tableloja)
        Me.tablenfe_transportadora = New nfe_transportadoraDataTable()
        MyBase.Tables.Add(Me.tablenfe_transportadora)
        Me.tablenfe_destino = New nfe_destinoDataTable()
        MyBase.Tables.Add(Me.tablenfe_destino)
        Me.tablenfe_cabec = New nfe_cabecDataTable()
        MyBase.Tables.Add(Me.tablenfe_cabec)
        Me.tablenfe_status = New nfe_statusDataTable()
        MyBase.Tables.Add(Me.tablenfe_status)
        Me.tablebusca_fornecedor = New busca_fornecedorDataTable()
        MyBase.Tables.Add(Me.tablebusca_fornecedor)
        Me.tablenfe_frete = New nfe_freteDataTable()
        MyBase.Tables.Add(Me.tablenfe_frete)
        Me.tablenfe_itens = New nfe_itensDataTable()
        MyBase.Tables.Add(Me.tablenfe_itens)
        Me.tablenfe_ref = New nfe_refDataTable()
        MyBase.Tables.Add(Me.tablenfe_ref)
        Me.tablenfe_cfop = New nfe_cfopDataTable()
        MyBase.Tables.Add(Me.tablenfe_cfop)
        Me.tablenfe_finalidade = New nfe_finalidadeDataTable()
        MyBase.Tables.Add(Me.tablenfe_finalidade)
        Me.tablenfe_copiaritens = New nfe_copiaritensDataTable()
        MyBase.Tables.Add(Me.tablenfe_copiaritens)
        Me.tablenfe_ajusteimpostos = New nfe_ajusteimpostosDataTable()
        MyBase.Tables.Add(Me.tablenfe_ajusteimpostos)
        Me.tablenfe_itenseditarlivre = New nfe_itenseditarlivreDataTable()
        MyBase.Tables.Add(Me.tablenfe_itenseditarlivre)
        Me.tablenfe_cabeceditarlivre = New nfe_cabeceditarlivreDataTable()
        MyBase.Tables.Add(Me.tablenfe_cabeceditarlivre)
        Me.tablenfe_autorizados = New nfe_autorizadosDataTable()
        MyBase.Tables.Add(Me.tablenfe_autorizados)
        Me.tablenfe_permissaocredito = New nfe_permissaocreditoDataTable()
        MyBase.Tables.Add(Me.tablenfe_permissaocredito)
        Me.tablenfe_emissordetalhado = New nfe_emissordetalhadoDataTable()
        MyBase.Tables.Add(Me.tablenfe_emissordetalhado)
        Me.tablenfe_cabeclinks = New nfe_cabeclinksDataTable()
        MyBase.Tables.Add(Me.tablenfe_cabeclinks)
        Me.tablenfe_cabecxmltipo = New nfe_cabecxmltipoDataTable()
        MyBase.Tables.Add(Me.tablenfe_cabecxmltipo)
        Me.tableNFeEmitidas = New NFeEmitidasDataTable()
        MyBase.Tables.Add(Me.tableNFeEmitidas)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializenfe_regime() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeendereco_exibe() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeloja() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializenfe_transportadora() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializenfe_destino() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializenfe_cabec() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializenfe_status() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializebusca_fornecedor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializenfe_frete() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializenfe_itens() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializenfe_ref() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializenfe_cfop() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializenfe_finalidade() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializenfe_copiaritens() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializenfe_ajusteimpostos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializenfe_itenseditarlivre() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializenfe_cabeceditarlivre() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializenfe_autorizados() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializenfe_permissaocredito() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializenfe_emissordetalhado() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializenfe_cabeclinks() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializenfe_cabecxmltipo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeNFeEmitidas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsNFE = New dsNFE()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class nfe_regimeDataTable
        Inherits Global.System.Data.TypedTableBase(Of nfe_regimeRow)
        
        Private columncodigo As Global.System.Data.DataColumn
        
        Private columndescricao As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "nfe_regime"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As nfe_regimeRow
            Get
                Return CType(Me.Rows(index),nfe_regimeRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event nfe_regimeRowChanging As nfe_regimeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event nfe_regimeRowChanged As nfe_regimeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event nfe_regimeRowDeleting As nfe_regimeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event nfe_regimeRowDeleted As nfe_regimeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addnfe_regimeRow(ByVal row As nfe_regimeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addnfe_regimeRow(ByVal codigo As Integer, ByVal descricao As String) As nfe_regimeRow
            Dim rownfe_regimeRow As nfe_regimeRow = CType(Me.NewRow,nfe_regimeRow)
            Dim columnValuesArray() As Object = New Object() {codigo, descricao}
            rownfe_regimeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rownfe_regimeRow)
            Return rownfe_regimeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As nfe_regimeDataTable = CType(MyBase.Clone,nfe_regimeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New nfe_regimeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columndescricao = MyBase.Columns("descricao")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columncodigo = New Global.System.Data.DataColumn("codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo)
            Me.columndescricao = New Global.System.Data.DataColumn("descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricao)
            Me.columncodigo.AllowDBNull = false
            Me.columndescricao.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newnfe_regimeRow() As nfe_regimeRow
            Return CType(Me.NewRow,nfe_regimeRow)
        End Function
        
    End Class
    
End Class
