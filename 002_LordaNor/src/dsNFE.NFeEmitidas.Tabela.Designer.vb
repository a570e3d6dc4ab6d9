Option Strict Off
Option Explicit On

Partial Public Class dsNFE
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NFeEmitidasDataTable
        Inherits Global.System.Data.TypedTableBase(Of NFeEmitidasRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property d_rgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnd_rg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property d_cepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnd_cep
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property d_tipologradouroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnd_tipologradouro
            End Get
        End Property
        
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
        Public ReadOnly Property voutrasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvoutras
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property tot_ibptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntot_ibpt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_pedidompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_pedidomp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property geradaemlojaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngeradaemloja
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property novopadraoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnovopadrao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property xmlsatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnxmlsat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_tipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_tipo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property linkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property datalinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndatalink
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As NFeEmitidasRow
            Get
                Return CType(Me.Rows(index),NFeEmitidasRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event NFeEmitidasRowChanging As NFeEmitidasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event NFeEmitidasRowChanged As NFeEmitidasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event NFeEmitidasRowDeleting As NFeEmitidasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event NFeEmitidasRowDeleted As NFeEmitidasRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddNFeEmitidasRow(ByVal row As NFeEmitidasRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddNFeEmitidasRow(ByVal cod_emissor As Integer, ByVal serie As Integer, ByVal nota As Integer, ByVal dtemissao As Date, ByVal cod_transportadora As Integer, ByVal cod_cfop As Integer, ByVal cod_frete As Integer, ByVal cod_status As Integer, ByVal transp_indefinido As Boolean, ByVal natop As String, ByVal d_codpessoa As Integer, ByVal d_razaonfe As String, ByVal d_cnpj As String, ByVal d_ie As String, ByVal d_cpf As String, ByVal d_rg As String, ByVal d_cep As String, ByVal d_tipologradouro As String, ByVal d_logradouro As String, ByVal d_numero As String, ByVal d_complemento As String, ByVal d_bairro As String, ByVal d_cidade As String, ByVal d_estado As String, ByVal d_email As String, ByVal d_cidadeibge As Integer, ByVal qtdvolumes As Integer, ByVal infCpl As String, ByVal tot_frete As Decimal, ByVal tot_desconto As Decimal, ByVal tot_produtos As Decimal, ByVal tot_icms As Decimal, ByVal tot_ipi As Decimal, ByVal tot_pis As Decimal, ByVal tot_cofins As Decimal, ByVal tot_nota As Decimal, ByVal mensagemsefaz As String, ByVal codigosefaz As String, ByVal chaveacesso As String, ByVal especie As String, ByVal pesol As Decimal, ByVal pesob As Decimal, ByVal tot_bc As Decimal, ByVal voutras As Decimal, ByVal tot_ibpt As Decimal, ByVal cod_pedidomp As Integer, ByVal geradaemloja As Boolean, ByVal novopadrao As Boolean, ByVal xmlsat As String, ByVal cod_tipo As Integer, ByVal link As String, ByVal datalink As Date) As NFeEmitidasRow
            Dim rowNFeEmitidasRow As NFeEmitidasRow = CType(Me.NewRow,NFeEmitidasRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, cod_emissor, serie, nota, dtemissao, cod_transportadora, cod_cfop, cod_frete, cod_status, transp_indefinido, natop, d_codpessoa, d_razaonfe, d_cnpj, d_ie, d_cpf, d_rg, d_cep, d_tipologradouro, d_logradouro, d_numero, d_complemento, d_bairro, d_cidade, d_estado, d_email, d_cidadeibge, qtdvolumes, infCpl, tot_frete, tot_desconto, tot_produtos, tot_icms, tot_ipi, tot_pis, tot_cofins, tot_nota, mensagemsefaz, codigosefaz, chaveacesso, especie, pesol, pesob, tot_bc, voutras, tot_ibpt, cod_pedidomp, geradaemloja, novopadrao, xmlsat, cod_tipo, link, datalink}
            rowNFeEmitidasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNFeEmitidasRow)
            Return rowNFeEmitidasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindBycodigo(ByVal codigo As Integer) As NFeEmitidasRow
            Return CType(Me.Rows.Find(New Object() {codigo}),NFeEmitidasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NFeEmitidasDataTable = CType(MyBase.Clone,NFeEmitidasDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NFeEmitidasDataTable()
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
            Me.columnmensagemsefaz = MyBase.Columns("mensagemsefaz")
            Me.columncodigosefaz = MyBase.Columns("codigosefaz")
            Me.columnchaveacesso = MyBase.Columns("chaveacesso")
            Me.columnespecie = MyBase.Columns("especie")
            Me.columnpesol = MyBase.Columns("pesol")
            Me.columnpesob = MyBase.Columns("pesob")
            Me.columntot_bc = MyBase.Columns("tot_bc")
            Me.columnvoutras = MyBase.Columns("voutras")
            Me.columntot_ibpt = MyBase.Columns("tot_ibpt")
            Me.columncod_pedidomp = MyBase.Columns("cod_pedidomp")
            Me.columngeradaemloja = MyBase.Columns("geradaemloja")
            Me.columnnovopadrao = MyBase.Columns("novopadrao")
            Me.columnxmlsat = MyBase.Columns("xmlsat")
            Me.columncod_tipo = MyBase.Columns("cod_tipo")
            Me.columnlink = MyBase.Columns("link")
            Me.columndatalink = MyBase.Columns("datalink")
        End Sub
        
    End Class
    
End Class
