Option Strict Off
Option Explicit On

Partial Public Class dsNFE
    Inherits Global.System.Data.DataSet
    
    Partial Public Class nfe_cabecDataTable
        Inherits Global.System.Data.TypedTableBase(Of nfe_cabecRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property d_logradouroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnd_logradouro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property d_numeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnd_numero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property d_complementoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnd_complemento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property d_bairroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnd_bairro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property d_cidadeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnd_cidade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property d_estadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnd_estado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property d_emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnd_email
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property d_cidadeibgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnd_cidadeibge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qtdvolumesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqtdvolumes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property infCplColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninfCpl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property tot_freteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntot_frete
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property tot_descontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntot_desconto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property tot_produtosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntot_produtos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property tot_icmsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntot_icms
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property tot_ipiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntot_ipi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property tot_pisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntot_pis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property tot_cofinsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntot_cofins
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property tot_notaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntot_nota
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property linkpdfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlinkpdf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property linkxmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlinkxml
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mensagemsefazColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmensagemsefaz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property codigosefazColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigosefaz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property chaveacessoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchaveacesso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property especieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnespecie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property pesolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpesol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property pesobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpesob
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property tot_bcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntot_bc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property d_foneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnd_fone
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As nfe_cabecRow
            Get
                Return CType(Me.Rows(index),nfe_cabecRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event nfe_cabecRowChanging As nfe_cabecRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event nfe_cabecRowChanged As nfe_cabecRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event nfe_cabecRowDeleting As nfe_cabecRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event nfe_cabecRowDeleted As nfe_cabecRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addnfe_cabecRow(ByVal row As nfe_cabecRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addnfe_cabecRow( _
                    ByVal cod_emissor As Integer,  _
                    ByVal serie As Integer,  _
                    ByVal nota As Integer,  _
                    ByVal dtemissao As Date,  _
                    ByVal cod_transportadora As Integer,  _
                    ByVal cod_cfop As Integer,  _
                    ByVal cod_frete As Integer,  _
                    ByVal cod_status As Integer,  _
                    ByVal transp_indefinido As Boolean,  _
                    ByVal natop As String,  _
                    ByVal d_codpessoa As Integer,  _
                    ByVal d_razaonfe As String,  _
                    ByVal d_cnpj As String,  _
                    ByVal d_ie As String,  _
                    ByVal d_cpf As String,  _
                    ByVal d_rg As String,  _
                    ByVal d_cep As String,  _
                    ByVal d_tipologradouro As String,  _
                    ByVal d_logradouro As String,  _
                    ByVal d_numero As String,  _
                    ByVal d_complemento As String,  _
                    ByVal d_bairro As String,  _
                    ByVal d_cidade As String,  _
                    ByVal d_estado As String,  _
                    ByVal d_email As String,  _
                    ByVal d_cidadeibge As Integer,  _
                    ByVal qtdvolumes As Integer,  _
                    ByVal infCpl As String,  _
                    ByVal tot_frete As Decimal,  _
                    ByVal tot_desconto As Decimal,  _
                    ByVal tot_produtos As Decimal,  _
                    ByVal tot_icms As Decimal,  _
                    ByVal tot_ipi As Decimal,  _
                    ByVal tot_pis As Decimal,  _
                    ByVal tot_cofins As Decimal,  _
                    ByVal tot_nota As Decimal,  _
                    ByVal linkpdf As String,  _
                    ByVal linkxml As String,  _
                    ByVal mensagemsefaz As String,  _
                    ByVal codigosefaz As String,  _
                    ByVal chaveacesso As String,  _
                    ByVal especie As String,  _
                    ByVal pesol As Single,  _
                    ByVal pesob As Single,  _
                    ByVal tot_bc As String,  _
                    ByVal d_fone As String) As nfe_cabecRow
            Dim rownfe_cabecRow As nfe_cabecRow = CType(Me.NewRow,nfe_cabecRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, cod_emissor, serie, nota, dtemissao, cod_transportadora, cod_cfop, cod_frete, cod_status, transp_indefinido, natop, d_codpessoa, d_razaonfe, d_cnpj, d_ie, d_cpf, d_rg, d_cep, d_tipologradouro, d_logradouro, d_numero, d_complemento, d_bairro, d_cidade, d_estado, d_email, d_cidadeibge, qtdvolumes, infCpl, tot_frete, tot_desconto, tot_produtos, tot_icms, tot_ipi, tot_pis, tot_cofins, tot_nota, linkpdf, linkxml, mensagemsefaz, codigosefaz, chaveacesso, especie, pesol, pesob, tot_bc, d_fone}
            rownfe_cabecRow.ItemArray = columnValuesArray
            Me.Rows.Add(rownfe_cabecRow)
            Return rownfe_cabecRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindBycodigo(ByVal codigo As Integer) As nfe_cabecRow
            Return CType(Me.Rows.Find(New Object() {codigo}),nfe_cabecRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As nfe_cabecDataTable = CType(MyBase.Clone,nfe_cabecDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New nfe_cabecDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columncod_emissor = MyBase.Columns("cod_emissor")
            Me.columnserie = MyBase.Columns("serie")
            Me.columnnota = MyBase.Columns("nota")
            Me.columndtemissao = MyBase.Columns("dtemissao")
            Me.columncod_transportadora = MyBase.Columns("cod_transportadora")
            Me.columncod_cfop = MyBase.Columns("cod_cfop")
            Me.columncod_frete = MyBase.Columns("cod_frete")
            Me.columncod_status = MyBase.Columns("cod_status")
            Me.columntransp_indefinido = MyBase.Columns("transp_indefinido")
            Me.columnnatop = MyBase.Columns("natop")
            Me.columnd_codpessoa = MyBase.Columns("d_codpessoa")
            Me.columnd_razaonfe = MyBase.Columns("d_razaonfe")
            Me.columnd_cnpj = MyBase.Columns("d_cnpj")
            Me.columnd_ie = MyBase.Columns("d_ie")
            Me.columnd_cpf = MyBase.Columns("d_cpf")
            Me.columnd_rg = MyBase.Columns("d_rg")
            Me.columnd_cep = MyBase.Columns("d_cep")
            Me.columnd_tipologradouro = MyBase.Columns("d_tipologradouro")
            Me.columnd_logradouro = MyBase.Columns("d_logradouro")
            Me.columnd_numero = MyBase.Columns("d_numero")
            Me.columnd_complemento = MyBase.Columns("d_complemento")
            Me.columnd_bairro = MyBase.Columns("d_bairro")
            Me.columnd_cidade = MyBase.Columns("d_cidade")
            Me.columnd_estado = MyBase.Columns("d_estado")
            Me.columnd_email = MyBase.Columns("d_email")
            Me.columnd_cidadeibge = MyBase.Columns("d_cidadeibge")
            Me.columnqtdvolumes = MyBase.Columns("qtdvolumes")
            Me.columninfCpl = MyBase.Columns("infCpl")
            Me.columntot_frete = MyBase.Columns("tot_frete")
            Me.columntot_desconto = MyBase.Columns("tot_desconto")
            Me.columntot_produtos = MyBase.Columns("tot_produtos")
            Me.columntot_icms = MyBase.Columns("tot_icms")
            Me.columntot_ipi = MyBase.Columns("tot_ipi")
            Me.columntot_pis = MyBase.Columns("tot_pis")
            Me.columntot_cofins = MyBase.Columns("tot_cofins")
            Me.columntot_nota = MyBase.Columns("tot_nota")
            Me.columnlinkpdf = MyBase.Columns("linkpdf")
            Me.columnlinkxml = MyBase.Columns("linkxml")
            Me.columnmensagemsefaz = MyBase.Columns("mensagemsefaz")
            Me.columncodigosefaz = MyBase.Columns("codigosefaz")
            Me.columnchaveacesso = MyBase.Columns("chaveacesso")
            Me.columnespecie = MyBase.Columns("especie")
            Me.columnpesol = MyBase.Columns("pesol")
            Me.columnpesob = MyBase.Columns("pesob")
            Me.columntot_bc = MyBase.Columns("tot_bc")
            Me.columnd_fone = MyBase.Columns("d_fone")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columncodigo = New Global.System.Data.DataColumn("codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo)
            Me.columncod_emissor = New Global.System.Data.DataColumn("cod_emissor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_emissor)
            Me.columnserie = New Global.System.Data.DataColumn("serie", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnserie)
            Me.columnnota = New Global.System.Data.DataColumn("nota", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnota)
            Me.columndtemissao = New Global.System.Data.DataColumn("dtemissao", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtemissao)
            Me.columncod_transportadora = New Global.System.Data.DataColumn("cod_transportadora", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_transportadora)
            Me.columncod_cfop = New Global.System.Data.DataColumn("cod_cfop", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_cfop)
            Me.columncod_frete = New Global.System.Data.DataColumn("cod_frete", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_frete)
            Me.columncod_status = New Global.System.Data.DataColumn("cod_status", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_status)
            Me.columntransp_indefinido = New Global.System.Data.DataColumn("transp_indefinido", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransp_indefinido)
            Me.columnnatop = New Global.System.Data.DataColumn("natop", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnatop)
            Me.columnd_codpessoa = New Global.System.Data.DataColumn("d_codpessoa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_codpessoa)
            Me.columnd_razaonfe = New Global.System.Data.DataColumn("d_razaonfe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_razaonfe)
            Me.columnd_cnpj = New Global.System.Data.DataColumn("d_cnpj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_cnpj)
            Me.columnd_ie = New Global.System.Data.DataColumn("d_ie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_ie)
            Me.columnd_cpf = New Global.System.Data.DataColumn("d_cpf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_cpf)
            Me.columnd_rg = New Global.System.Data.DataColumn("d_rg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_rg)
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
            Me.columnd_email = New Global.System.Data.DataColumn("d_email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_email)
            Me.columnd_cidadeibge = New Global.System.Data.DataColumn("d_cidadeibge", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_cidadeibge)
            Me.columnqtdvolumes = New Global.System.Data.DataColumn("qtdvolumes", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqtdvolumes)
            Me.columninfCpl = New Global.System.Data.DataColumn("infCpl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninfCpl)
            Me.columntot_frete = New Global.System.Data.DataColumn("tot_frete", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntot_frete)
            Me.columntot_desconto = New Global.System.Data.DataColumn("tot_desconto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntot_desconto)
            Me.columntot_produtos = New Global.System.Data.DataColumn("tot_produtos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntot_produtos)
            Me.columntot_icms = New Global.System.Data.DataColumn("tot_icms", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntot_icms)
            Me.columntot_ipi = New Global.System.Data.DataColumn("tot_ipi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntot_ipi)
            Me.columntot_pis = New Global.System.Data.DataColumn("tot_pis", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntot_pis)
            Me.columntot_cofins = New Global.System.Data.DataColumn("tot_cofins", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntot_cofins)
            Me.columntot_nota = New Global.System.Data.DataColumn("tot_nota", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntot_nota)
            Me.columnlinkpdf = New Global.System.Data.DataColumn("linkpdf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlinkpdf)
            Me.columnlinkxml = New Global.System.Data.DataColumn("linkxml", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlinkxml)
            Me.columnmensagemsefaz = New Global.System.Data.DataColumn("mensagemsefaz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmensagemsefaz)
            Me.columncodigosefaz = New Global.System.Data.DataColumn("codigosefaz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigosefaz)
            Me.columnchaveacesso = New Global.System.Data.DataColumn("chaveacesso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchaveacesso)
            Me.columnespecie = New Global.System.Data.DataColumn("especie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnespecie)
            Me.columnpesol = New Global.System.Data.DataColumn("pesol", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpesol)
            Me.columnpesob = New Global.System.Data.DataColumn("pesob", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpesob)
            Me.columntot_bc = New Global.System.Data.DataColumn("tot_bc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntot_bc)
            Me.columnd_fone = New Global.System.Data.DataColumn("d_fone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_fone)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncodigo}, true))
            Me.columncodigo.AutoIncrement = true
            Me.columncodigo.AutoIncrementSeed = -1
            Me.columncodigo.AutoIncrementStep = -1
            Me.columncodigo.AllowDBNull = false
            Me.columncodigo.ReadOnly = true
            Me.columncodigo.Unique = true
            Me.columnnatop.MaxLength = 60
            Me.columnd_razaonfe.MaxLength = 60
            Me.columnd_cnpj.MaxLength = 18
            Me.columnd_ie.MaxLength = 20
            Me.columnd_cpf.MaxLength = 14
            Me.columnd_rg.MaxLength = 15
            Me.columnd_cep.MaxLength = 9
            Me.columnd_tipologradouro.MaxLength = 10
            Me.columnd_logradouro.MaxLength = 60
            Me.columnd_numero.MaxLength = 10
            Me.columnd_complemento.MaxLength = 100
            Me.columnd_bairro.MaxLength = 60
            Me.columnd_cidade.MaxLength = 40
            Me.columnd_estado.MaxLength = 2
            Me.columnd_email.MaxLength = 60
            Me.columninfCpl.MaxLength = 5000
        End Sub
        
    End Class
    
End Class
