Option Strict Off
Option Explicit On

Partial Public Class dsMarketplace
    Inherits Global.System.Data.DataSet
    
    Partial Public Class danfe_etiquetaDataTable
        Inherits Global.System.Data.TypedTableBase(Of danfe_etiquetaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Adddanfe_etiquetaRow( _
                    ByVal razaonfe As String,  _
                    ByVal cnpj As String,  _
                    ByVal ie As String,  _
                    ByVal numero As String,  _
                    ByVal complemento As String,  _
                    ByVal bairro As String,  _
                    ByVal cidade As String,  _
                    ByVal estado As String,  _
                    ByVal chaveacesso As String,  _
                    ByVal nota As Integer,  _
                    ByVal serie As Integer,  _
                    ByVal dtemissao As Date,  _
                    ByVal tot_nota As Decimal,  _
                    ByVal d_razaonfe As String,  _
                    ByVal d_codpessoa As Integer,  _
                    ByVal d_cnpj As String,  _
                    ByVal d_ie As String,  _
                    ByVal d_cpf As String,  _
                    ByVal d_cep As String,  _
                    ByVal d_tipologradouro As String,  _
                    ByVal d_logradouro As String,  _
                    ByVal d_numero As String,  _
                    ByVal d_complemento As String,  _
                    ByVal d_bairro As String,  _
                    ByVal d_cidade As String,  _
                    ByVal d_estado As String,  _
                    ByVal tipologradouro As String,  _
                    ByVal logradouro As String,  _
                    ByVal linha1 As String,  _
                    ByVal linha2 As String,  _
                    ByVal linha3 As String,  _
                    ByVal linhacliente1 As String,  _
                    ByVal linhacliente2 As String,  _
                    ByVal linhacliente3 As String,  _
                    ByVal cod_pedidomp As Integer,  _
                    ByVal linhaproduto1 As String,  _
                    ByVal linhaproduto2 As String,  _
                    ByVal linhaproduto3 As String,  _
                    ByVal linhaproduto4 As String,  _
                    ByVal linhaproduto5 As String,  _
                    ByVal linhaprodutocabec As String,  _
                    ByVal linhaprodutofinal As String,  _
                    ByVal linhavalor As String) As danfe_etiquetaRow
            Dim row0 As danfe_etiquetaRow = CType(Me.NewRow,danfe_etiquetaRow)
            Dim columnValuesArray() As Object = New Object() {razaonfe, cnpj, ie, numero, complemento, bairro, cidade, estado, chaveacesso, nota, serie, dtemissao, tot_nota, d_razaonfe, d_codpessoa, d_cnpj, d_ie, d_cpf, d_cep, d_tipologradouro, d_logradouro, d_numero, d_complemento, d_bairro, d_cidade, d_estado, tipologradouro, logradouro, linha1, linha2, linha3, linhacliente1, linhacliente2, linhacliente3, cod_pedidomp, linhaproduto1, linhaproduto2, linhaproduto3, linhaproduto4, linhaproduto5, linhaprodutocabec, linhaprodutofinal, linhavalor}
            row0.ItemArray = columnValuesArray
            Me.Rows.Add(row0)
            Return row0
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As danfe_etiquetaDataTable = CType(MyBase.Clone,danfe_etiquetaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New danfe_etiquetaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnrazaonfe = MyBase.Columns("razaonfe")
            Me.columncnpj = MyBase.Columns("cnpj")
            Me.columnie = MyBase.Columns("ie")
            Me.columnnumero = MyBase.Columns("numero")
            Me.columncomplemento = MyBase.Columns("complemento")
            Me.columnbairro = MyBase.Columns("bairro")
            Me.columncidade = MyBase.Columns("cidade")
            Me.columnestado = MyBase.Columns("estado")
            Me.columnchaveacesso = MyBase.Columns("chaveacesso")
            Me.columnnota = MyBase.Columns("nota")
            Me.columnserie = MyBase.Columns("serie")
            Me.columndtemissao = MyBase.Columns("dtemissao")
            Me.columntot_nota = MyBase.Columns("tot_nota")
            Me.columnd_razaonfe = MyBase.Columns("d_razaonfe")
            Me.columnd_codpessoa = MyBase.Columns("d_codpessoa")
            Me.columnd_cnpj = MyBase.Columns("d_cnpj")
            Me.columnd_ie = MyBase.Columns("d_ie")
            Me.columnd_cpf = MyBase.Columns("d_cpf")
            Me.columnd_cep = MyBase.Columns("d_cep")
            Me.columnd_tipologradouro = MyBase.Columns("d_tipologradouro")
            Me.columnd_logradouro = MyBase.Columns("d_logradouro")
            Me.columnd_numero = MyBase.Columns("d_numero")
            Me.columnd_complemento = MyBase.Columns("d_complemento")
            Me.columnd_bairro = MyBase.Columns("d_bairro")
            Me.columnd_cidade = MyBase.Columns("d_cidade")
            Me.columnd_estado = MyBase.Columns("d_estado")
            Me.columntipologradouro = MyBase.Columns("tipologradouro")
            Me.columnlogradouro = MyBase.Columns("logradouro")
            Me.columnlinha1 = MyBase.Columns("linha1")
            Me.columnlinha2 = MyBase.Columns("linha2")
            Me.columnlinha3 = MyBase.Columns("linha3")
            Me.columnlinhacliente1 = MyBase.Columns("linhacliente1")
            Me.columnlinhacliente2 = MyBase.Columns("linhacliente2")
            Me.columnlinhacliente3 = MyBase.Columns("linhacliente3")
            Me.columncod_pedidomp = MyBase.Columns("cod_pedidomp")
            Me.columnlinhaproduto1 = MyBase.Columns("linhaproduto1")
            Me.columnlinhaproduto2 = MyBase.Columns("linhaproduto2")
            Me.columnlinhaproduto3 = MyBase.Columns("linhaproduto3")
            Me.columnlinhaproduto4 = MyBase.Columns("linhaproduto4")
            Me.columnlinhaproduto5 = MyBase.Columns("linhaproduto5")
            Me.columnlinhaprodutocabec = MyBase.Columns("linhaprodutocabec")
            Me.columnlinhaprodutofinal = MyBase.Columns("linhaprodutofinal")
            Me.columnlinhavalor = MyBase.Columns("linhavalor")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnrazaonfe = New Global.System.Data.DataColumn("razaonfe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrazaonfe)
            Me.columncnpj = New Global.System.Data.DataColumn("cnpj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncnpj)
            Me.columnie = New Global.System.Data.DataColumn("ie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnie)
            Me.columnnumero = New Global.System.Data.DataColumn("numero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumero)
            Me.columncomplemento = New Global.System.Data.DataColumn("complemento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomplemento)
            Me.columnbairro = New Global.System.Data.DataColumn("bairro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbairro)
            Me.columncidade = New Global.System.Data.DataColumn("cidade", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncidade)
            Me.columnestado = New Global.System.Data.DataColumn("estado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnestado)
            Me.columnchaveacesso = New Global.System.Data.DataColumn("chaveacesso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchaveacesso)
            Me.columnnota = New Global.System.Data.DataColumn("nota", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnota)
            Me.columnserie = New Global.System.Data.DataColumn("serie", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnserie)
            Me.columndtemissao = New Global.System.Data.DataColumn("dtemissao", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtemissao)
            Me.columntot_nota = New Global.System.Data.DataColumn("tot_nota", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntot_nota)
            Me.columnd_razaonfe = New Global.System.Data.DataColumn("d_razaonfe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_razaonfe)
            Me.columnd_codpessoa = New Global.System.Data.DataColumn("d_codpessoa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_codpessoa)
            Me.columnd_cnpj = New Global.System.Data.DataColumn("d_cnpj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_cnpj)
            Me.columnd_ie = New Global.System.Data.DataColumn("d_ie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_ie)
            Me.columnd_cpf = New Global.System.Data.DataColumn("d_cpf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_cpf)
            Me.columnd_cep = New Global.System.Data.DataColumn("d_cep", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_cep)
            Me.columnd_tipologradouro = New Global.System.Data.DataColumn("d_tipologradouro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_tipologradouro)
            Me.columnd_logradouro = New Global.System.Data.DataColumn("d_logradouro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_logradouro)
            Me.columnd_numero = New Global.System.Data.DataColumn("d_numero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_numero)
            Me.columnd_complemento = New Global.System.Data.DataColumn("d_complemento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_complemento)
            Me.columnd_bairro = New Global.System.Data.DataColumn("d_bairro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_bairro)
            Me.columnd_cidade = New Global.System.Data.DataColumn("d_cidade", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_cidade)
            Me.columnd_estado = New Global.System.Data.DataColumn("d_estado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_estado)
            Me.columntipologradouro = New Global.System.Data.DataColumn("tipologradouro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipologradouro)
            Me.columnlogradouro = New Global.System.Data.DataColumn("logradouro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlogradouro)
            Me.columnlinha1 = New Global.System.Data.DataColumn("linha1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlinha1)
            Me.columnlinha2 = New Global.System.Data.DataColumn("linha2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlinha2)
            Me.columnlinha3 = New Global.System.Data.DataColumn("linha3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlinha3)
            Me.columnlinhacliente1 = New Global.System.Data.DataColumn("linhacliente1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlinhacliente1)
            Me.columnlinhacliente2 = New Global.System.Data.DataColumn("linhacliente2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlinhacliente2)
            Me.columnlinhacliente3 = New Global.System.Data.DataColumn("linhacliente3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlinhacliente3)
            Me.columncod_pedidomp = New Global.System.Data.DataColumn("cod_pedidomp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_pedidomp)
            Me.columnlinhaproduto1 = New Global.System.Data.DataColumn("linhaproduto1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlinhaproduto1)
            Me.columnlinhaproduto2 = New Global.System.Data.DataColumn("linhaproduto2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlinhaproduto2)
            Me.columnlinhaproduto3 = New Global.System.Data.DataColumn("linhaproduto3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlinhaproduto3)
            Me.columnlinhaproduto4 = New Global.System.Data.DataColumn("linhaproduto4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlinhaproduto4)
            Me.columnlinhaproduto5 = New Global.System.Data.DataColumn("linhaproduto5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlinhaproduto5)
            Me.columnlinhaprodutocabec = New Global.System.Data.DataColumn("linhaprodutocabec", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlinhaprodutocabec)
            Me.columnlinhaprodutofinal = New Global.System.Data.DataColumn("linhaprodutofinal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlinhaprodutofinal)
            Me.columnlinhavalor = New Global.System.Data.DataColumn("linhavalor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlinhavalor)
            Me.columnrazaonfe.MaxLength = 60
            Me.columncnpj.MaxLength = 18
            Me.columnie.MaxLength = 20
            Me.columnnumero.MaxLength = 10
            Me.columncomplemento.MaxLength = 20
            Me.columnbairro.MaxLength = 40
            Me.columncidade.MaxLength = 40
            Me.columnestado.MaxLength = 2
            Me.columnchaveacesso.MaxLength = 50
            Me.columnd_razaonfe.MaxLength = 60
            Me.columnd_cnpj.MaxLength = 18
            Me.columnd_ie.MaxLength = 20
            Me.columnd_cpf.MaxLength = 14
            Me.columnd_cep.MaxLength = 9
            Me.columnd_tipologradouro.MaxLength = 10
            Me.columnd_logradouro.MaxLength = 60
            Me.columnd_numero.MaxLength = 10
            Me.columnd_complemento.MaxLength = 150
            Me.columnd_bairro.MaxLength = 40
            Me.columnd_cidade.MaxLength = 40
            Me.columnd_estado.MaxLength = 2
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newdanfe_etiquetaRow() As danfe_etiquetaRow
            Return CType(Me.NewRow,danfe_etiquetaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New danfe_etiquetaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(danfe_etiquetaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent danfe_etiquetaRowChanged(Me, New danfe_etiquetaRowChangeEvent(CType(e.Row,danfe_etiquetaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent danfe_etiquetaRowChanging(Me, New danfe_etiquetaRowChangeEvent(CType(e.Row,danfe_etiquetaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent danfe_etiquetaRowDeleted(Me, New danfe_etiquetaRowChangeEvent(CType(e.Row,danfe_etiquetaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent danfe_etiquetaRowDeleting(Me, New danfe_etiquetaRowChangeEvent(CType(e.Row,danfe_etiquetaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removedanfe_etiquetaRow(ByVal row As danfe_etiquetaRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsMarketplace = New dsMarketplace()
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
            attribute2.FixedValue = "danfe_etiquetaDataTable"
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
    Partial Public Class atrelamento_produtosDataTable
        Inherits Global.System.Data.TypedTableBase(Of atrelamento_produtosRow)
        
        Private columnprodutomp As Global.System.Data.DataColumn
        
        Private columnmarca As Global.System.Data.DataColumn
        
        Private columncod_modelo As Global.System.Data.DataColumn
        
        Private columncormp As Global.System.Data.DataColumn
        
        Private columnskucorantigo As Global.System.Data.DataColumn
        
        Private columncodbarras As Global.System.Data.DataColumn
        
        Private columndescricao_tamanho As Global.System.Data.DataColumn
        
        Private columnusarskuantigo As Global.System.Data.DataColumn
        
        Private columnskuantigo As Global.System.Data.DataColumn
        
        Private columnsku_pai As Global.System.Data.DataColumn
        
        Private columnsku_filho As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "atrelamento_produtos"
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
        Public ReadOnly Property produtompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprodutomp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property marcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmarca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_modeloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_modelo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cormpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncormp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property skucorantigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnskucorantigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property codbarrasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodbarras
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property descricao_tamanhoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescricao_tamanho
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property usarskuantigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnusarskuantigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property skuantigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnskuantigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sku_paiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsku_pai
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sku_filhoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsku_filho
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As atrelamento_produtosRow
            Get
                Return CType(Me.Rows(index),atrelamento_produtosRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event atrelamento_produtosRowChanging As atrelamento_produtosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event atrelamento_produtosRowChanged As atrelamento_produtosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event atrelamento_produtosRowDeleting As atrelamento_produtosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event atrelamento_produtosRowDeleted As atrelamento_produtosRowChangeEventHandler
        
    End Class
    
End Class
