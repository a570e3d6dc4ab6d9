Option Strict Off
Option Explicit On

Partial Public Class dsCadastros
    Inherits Global.System.Data.DataSet
    
    Partial Public Class lojaDataTable
        Inherits Global.System.Data.TypedTableBase(Of lojaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddlojaRow( _
                    ByVal fantasia As String,  _
                    ByVal razao As String,  _
                    ByVal ativo As Boolean,  _
                    ByVal dtcomunica As Date,  _
                    ByVal dtvenda As Date,  _
                    ByVal comunica As Integer,  _
                    ByVal siglaloja As String,  _
                    ByVal nomeetiqueta As String,  _
                    ByVal deposito As Boolean,  _
                    ByVal codigocliente As Integer,  _
                    ByVal desconto As Decimal,  _
                    ByVal titulo_pedido As String,  _
                    ByVal subtitulo_pedido As String,  _
                    ByVal vias_pedido As Integer,  _
                    ByVal dias_alteracao As Integer,  _
                    ByVal dias_reabertura As Integer,  _
                    ByVal versaoloja As String,  _
                    ByVal dias_cancelamento As Integer,  _
                    ByVal dias_corrigirdata As Integer,  _
                    ByVal dias_transferircaixa As Integer,  _
                    ByVal dias_corrigirvalor As Integer,  _
                    ByVal ativoretaguarda As Boolean,  _
                    ByVal banca_autorizacao As String,  _
                    ByVal inventario_inicial As Boolean,  _
                    ByVal dias_excluirnota As Integer,  _
                    ByVal regime_tributario As String,  _
                    ByVal icms_cst As String,  _
                    ByVal icms_aliquota As Decimal,  _
                    ByVal pis_cst As String,  _
                    ByVal pis_aliquota As Decimal,  _
                    ByVal cofins_cst As String,  _
                    ByVal cofins_aliquota As Decimal,  _
                    ByVal cfop As String,  _
                    ByVal bloqueiavenda As String,  _
                    ByVal icms_cstST As String,  _
                    ByVal icms_aliquotaST As Decimal,  _
                    ByVal pis_cstST As String,  _
                    ByVal pis_aliquotaST As Decimal,  _
                    ByVal cofins_cstST As String,  _
                    ByVal cofins_aliquotaST As Decimal,  _
                    ByVal cfopST As String,  _
                    ByVal obsSAT As String,  _
                    ByVal descontovm As Decimal,  _
                    ByVal descontosupervisor As Decimal,  _
                    ByVal periodorelatorioloja As Integer,  _
                    ByVal exibircasaloja As String,  _
                    ByVal permitetrocadinheiro As Boolean,  _
                    ByVal atacado_usar As Boolean,  _
                    ByVal atacado_vlminimo As Decimal,  _
                    ByVal atacado_qtdminimo As Integer,  _
                    ByVal atacado_desconto As Boolean,  _
                    ByVal atacado_combo As Boolean,  _
                    ByVal atacado_multiplos As Boolean) As lojaRow
            Dim rowlojaRow As lojaRow = CType(Me.NewRow,lojaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, fantasia, razao, ativo, dtcomunica, dtvenda, comunica, siglaloja, nomeetiqueta, deposito, codigocliente, desconto, titulo_pedido, subtitulo_pedido, vias_pedido, dias_alteracao, dias_reabertura, versaoloja, dias_cancelamento, dias_corrigirdata, dias_transferircaixa, dias_corrigirvalor, ativoretaguarda, banca_autorizacao, inventario_inicial, dias_excluirnota, regime_tributario, icms_cst, icms_aliquota, pis_cst, pis_aliquota, cofins_cst, cofins_aliquota, cfop, bloqueiavenda, icms_cstST, icms_aliquotaST, pis_cstST, pis_aliquotaST, cofins_cstST, cofins_aliquotaST, cfopST, obsSAT, descontovm, descontosupervisor, periodorelatorioloja, exibircasaloja, permitetrocadinheiro, atacado_usar, atacado_vlminimo, atacado_qtdminimo, atacado_desconto, atacado_combo, atacado_multiplos}
            rowlojaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowlojaRow)
            Return rowlojaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindBycodigo(ByVal codigo As Integer) As lojaRow
            Return CType(Me.Rows.Find(New Object() {codigo}),lojaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As lojaDataTable = CType(MyBase.Clone,lojaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New lojaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columnfantasia = MyBase.Columns("fantasia")
            Me.columnrazao = MyBase.Columns("razao")
            Me.columnativo = MyBase.Columns("ativo")
            Me.columndtcomunica = MyBase.Columns("dtcomunica")
            Me.columndtvenda = MyBase.Columns("dtvenda")
            Me.columncomunica = MyBase.Columns("comunica")
            Me.columnsiglaloja = MyBase.Columns("siglaloja")
            Me.columnnomeetiqueta = MyBase.Columns("nomeetiqueta")
            Me.columndeposito = MyBase.Columns("deposito")
            Me.columncodigocliente = MyBase.Columns("codigocliente")
            Me.columndesconto = MyBase.Columns("desconto")
            Me.columntitulo_pedido = MyBase.Columns("titulo_pedido")
            Me.columnsubtitulo_pedido = MyBase.Columns("subtitulo_pedido")
            Me.columnvias_pedido = MyBase.Columns("vias_pedido")
            Me.columndias_alteracao = MyBase.Columns("dias_alteracao")
            Me.columndias_reabertura = MyBase.Columns("dias_reabertura")
            Me.columnversaoloja = MyBase.Columns("versaoloja")
            Me.columndias_cancelamento = MyBase.Columns("dias_cancelamento")
            Me.columndias_corrigirdata = MyBase.Columns("dias_corrigirdata")
            Me.columndias_transferircaixa = MyBase.Columns("dias_transferircaixa")
            Me.columndias_corrigirvalor = MyBase.Columns("dias_corrigirvalor")
            Me.columnativoretaguarda = MyBase.Columns("ativoretaguarda")
            Me.columnbanca_autorizacao = MyBase.Columns("banca_autorizacao")
            Me.columninventario_inicial = MyBase.Columns("inventario_inicial")
            Me.columndias_excluirnota = MyBase.Columns("dias_excluirnota")
            Me.columnregime_tributario = MyBase.Columns("regime_tributario")
            Me.columnicms_cst = MyBase.Columns("icms_cst")
            Me.columnicms_aliquota = MyBase.Columns("icms_aliquota")
            Me.columnpis_cst = MyBase.Columns("pis_cst")
            Me.columnpis_aliquota = MyBase.Columns("pis_aliquota")
            Me.columncofins_cst = MyBase.Columns("cofins_cst")
            Me.columncofins_aliquota = MyBase.Columns("cofins_aliquota")
            Me.columncfop = MyBase.Columns("cfop")
            Me.columnbloqueiavenda = MyBase.Columns("bloqueiavenda")
            Me.columnicms_cstST = MyBase.Columns("icms_cstST")
            Me.columnicms_aliquotaST = MyBase.Columns("icms_aliquotaST")
            Me.columnpis_cstST = MyBase.Columns("pis_cstST")
            Me.columnpis_aliquotaST = MyBase.Columns("pis_aliquotaST")
            Me.columncofins_cstST = MyBase.Columns("cofins_cstST")
            Me.columncofins_aliquotaST = MyBase.Columns("cofins_aliquotaST")
            Me.columncfopST = MyBase.Columns("cfopST")
            Me.columnobsSAT = MyBase.Columns("obsSAT")
            Me.columndescontovm = MyBase.Columns("descontovm")
            Me.columndescontosupervisor = MyBase.Columns("descontosupervisor")
            Me.columnperiodorelatorioloja = MyBase.Columns("periodorelatorioloja")
            Me.columnexibircasaloja = MyBase.Columns("exibircasaloja")
            Me.columnpermitetrocadinheiro = MyBase.Columns("permitetrocadinheiro")
            Me.columnatacado_usar = MyBase.Columns("atacado_usar")
            Me.columnatacado_vlminimo = MyBase.Columns("atacado_vlminimo")
            Me.columnatacado_qtdminimo = MyBase.Columns("atacado_qtdminimo")
            Me.columnatacado_desconto = MyBase.Columns("atacado_desconto")
            Me.columnatacado_combo = MyBase.Columns("atacado_combo")
            Me.columnatacado_multiplos = MyBase.Columns("atacado_multiplos")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columncodigo = New Global.System.Data.DataColumn("codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo)
            Me.columnfantasia = New Global.System.Data.DataColumn("fantasia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfantasia)
            Me.columnrazao = New Global.System.Data.DataColumn("razao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrazao)
            Me.columnativo = New Global.System.Data.DataColumn("ativo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnativo)
            Me.columndtcomunica = New Global.System.Data.DataColumn("dtcomunica", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtcomunica)
            Me.columndtvenda = New Global.System.Data.DataColumn("dtvenda", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtvenda)
            Me.columncomunica = New Global.System.Data.DataColumn("comunica", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomunica)
            Me.columnsiglaloja = New Global.System.Data.DataColumn("siglaloja", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsiglaloja)
            Me.columnnomeetiqueta = New Global.System.Data.DataColumn("nomeetiqueta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnomeetiqueta)
            Me.columndeposito = New Global.System.Data.DataColumn("deposito", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeposito)
            Me.columncodigocliente = New Global.System.Data.DataColumn("codigocliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigocliente)
            Me.columndesconto = New Global.System.Data.DataColumn("desconto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesconto)
            Me.columntitulo_pedido = New Global.System.Data.DataColumn("titulo_pedido", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntitulo_pedido)
            Me.columnsubtitulo_pedido = New Global.System.Data.DataColumn("subtitulo_pedido", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsubtitulo_pedido)
            Me.columnvias_pedido = New Global.System.Data.DataColumn("vias_pedido", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvias_pedido)
            Me.columndias_alteracao = New Global.System.Data.DataColumn("dias_alteracao", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndias_alteracao)
            Me.columndias_reabertura = New Global.System.Data.DataColumn("dias_reabertura", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndias_reabertura)
            Me.columnversaoloja = New Global.System.Data.DataColumn("versaoloja", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnversaoloja)
            Me.columndias_cancelamento = New Global.System.Data.DataColumn("dias_cancelamento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndias_cancelamento)
            Me.columndias_corrigirdata = New Global.System.Data.DataColumn("dias_corrigirdata", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndias_corrigirdata)
            Me.columndias_transferircaixa = New Global.System.Data.DataColumn("dias_transferircaixa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndias_transferircaixa)
            Me.columndias_corrigirvalor = New Global.System.Data.DataColumn("dias_corrigirvalor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndias_corrigirvalor)
            Me.columnativoretaguarda = New Global.System.Data.DataColumn("ativoretaguarda", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnativoretaguarda)
            Me.columnbanca_autorizacao = New Global.System.Data.DataColumn("banca_autorizacao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbanca_autorizacao)
            Me.columninventario_inicial = New Global.System.Data.DataColumn("inventario_inicial", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninventario_inicial)
            Me.columndias_excluirnota = New Global.System.Data.DataColumn("dias_excluirnota", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndias_excluirnota)
            Me.columnregime_tributario = New Global.System.Data.DataColumn("regime_tributario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregime_tributario)
            Me.columnicms_cst = New Global.System.Data.DataColumn("icms_cst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnicms_cst)
            Me.columnicms_aliquota = New Global.System.Data.DataColumn("icms_aliquota", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnicms_aliquota)
            Me.columnpis_cst = New Global.System.Data.DataColumn("pis_cst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpis_cst)
            Me.columnpis_aliquota = New Global.System.Data.DataColumn("pis_aliquota", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpis_aliquota)
            Me.columncofins_cst = New Global.System.Data.DataColumn("cofins_cst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncofins_cst)
            Me.columncofins_aliquota = New Global.System.Data.DataColumn("cofins_aliquota", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncofins_aliquota)
            Me.columncfop = New Global.System.Data.DataColumn("cfop", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncfop)
            Me.columnbloqueiavenda = New Global.System.Data.DataColumn("bloqueiavenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbloqueiavenda)
            Me.columnicms_cstST = New Global.System.Data.DataColumn("icms_cstST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnicms_cstST)
            Me.columnicms_aliquotaST = New Global.System.Data.DataColumn("icms_aliquotaST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnicms_aliquotaST)
            Me.columnpis_cstST = New Global.System.Data.DataColumn("pis_cstST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpis_cstST)
            Me.columnpis_aliquotaST = New Global.System.Data.DataColumn("pis_aliquotaST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpis_aliquotaST)
            Me.columncofins_cstST = New Global.System.Data.DataColumn("cofins_cstST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncofins_cstST)
            Me.columncofins_aliquotaST = New Global.System.Data.DataColumn("cofins_aliquotaST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncofins_aliquotaST)
            Me.columncfopST = New Global.System.Data.DataColumn("cfopST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncfopST)
            Me.columnobsSAT = New Global.System.Data.DataColumn("obsSAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobsSAT)
            Me.columndescontovm = New Global.System.Data.DataColumn("descontovm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescontovm)
            Me.columndescontosupervisor = New Global.System.Data.DataColumn("descontosupervisor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescontosupervisor)
            Me.columnperiodorelatorioloja = New Global.System.Data.DataColumn("periodorelatorioloja", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperiodorelatorioloja)
            Me.columnexibircasaloja = New Global.System.Data.DataColumn("exibircasaloja", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexibircasaloja)
            Me.columnpermitetrocadinheiro = New Global.System.Data.DataColumn("permitetrocadinheiro", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpermitetrocadinheiro)
            Me.columnatacado_usar = New Global.System.Data.DataColumn("atacado_usar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnatacado_usar)
            Me.columnatacado_vlminimo = New Global.System.Data.DataColumn("atacado_vlminimo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnatacado_vlminimo)
            Me.columnatacado_qtdminimo = New Global.System.Data.DataColumn("atacado_qtdminimo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnatacado_qtdminimo)
            Me.columnatacado_desconto = New Global.System.Data.DataColumn("atacado_desconto", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnatacado_desconto)
            Me.columnatacado_combo = New Global.System.Data.DataColumn("atacado_combo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnatacado_combo)
            Me.columnatacado_multiplos = New Global.System.Data.DataColumn("atacado_multiplos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnatacado_multiplos)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncodigo}, true))
            Me.columncodigo.AutoIncrement = true
            Me.columncodigo.AutoIncrementSeed = -1
            Me.columncodigo.AutoIncrementStep = -1
            Me.columncodigo.AllowDBNull = false
            Me.columncodigo.ReadOnly = true
            Me.columncodigo.Unique = true
            Me.columnfantasia.DefaultValue = CType("",String)
            Me.columnfantasia.MaxLength = 15
            Me.columnrazao.DefaultValue = CType("",String)
            Me.columnrazao.MaxLength = 60
            Me.columnativo.DefaultValue = CType(false,Boolean)
            Me.columncomunica.DefaultValue = CType(0,Integer)
            Me.columnsiglaloja.DefaultValue = CType("",String)
            Me.columnsiglaloja.MaxLength = 5
            Me.columnnomeetiqueta.DefaultValue = CType("",String)
            Me.columnnomeetiqueta.MaxLength = 10
            Me.columndeposito.DefaultValue = CType(false,Boolean)
            Me.columncodigocliente.DefaultValue = CType(0,Integer)
            Me.columndesconto.DefaultValue = CType(10,Decimal)
            Me.columntitulo_pedido.DefaultValue = CType("",String)
            Me.columntitulo_pedido.MaxLength = 20
            Me.columnsubtitulo_pedido.DefaultValue = CType("",String)
            Me.columnsubtitulo_pedido.MaxLength = 20
            Me.columnvias_pedido.DefaultValue = CType(2,Integer)
            Me.columndias_alteracao.DefaultValue = CType(0,Integer)
            Me.columndias_reabertura.DefaultValue = CType(0,Integer)
            Me.columnversaoloja.MaxLength = 10
            Me.columndias_cancelamento.DefaultValue = CType(0,Integer)
            Me.columndias_corrigirdata.DefaultValue = CType(0,Integer)
            Me.columndias_transferircaixa.DefaultValue = CType(0,Integer)
            Me.columndias_corrigirvalor.DefaultValue = CType(0,Integer)
            Me.columnativoretaguarda.DefaultValue = CType(false,Boolean)
            Me.columnbanca_autorizacao.MaxLength = 1
            Me.columndias_excluirnota.DefaultValue = CType(0,Integer)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewlojaRow() As lojaRow
            Return CType(Me.NewRow,lojaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lojaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lojaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent lojaRowChanged(Me, New lojaRowChangeEvent(CType(e.Row,lojaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent lojaRowChanging(Me, New lojaRowChangeEvent(CType(e.Row,lojaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent lojaRowDeleted(Me, New lojaRowChangeEvent(CType(e.Row,lojaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent lojaRowDeleting(Me, New lojaRowChangeEvent(CType(e.Row,lojaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovelojaRow(ByVal row As lojaRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCadastros = New dsCadastros()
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
            attribute2.FixedValue = "lojaDataTable"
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
    Partial Public Class formapagtoDataTable
        Inherits Global.System.Data.TypedTableBase(Of formapagtoRow)
        
        Private columncodigo As Global.System.Data.DataColumn
        
        Private columndescricao As Global.System.Data.DataColumn
        
        Private columnqtdevezes As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "formapagto"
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qtdevezesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqtdevezes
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As formapagtoRow
            Get
                Return CType(Me.Rows(index),formapagtoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event formapagtoRowChanging As formapagtoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event formapagtoRowChanged As formapagtoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event formapagtoRowDeleting As formapagtoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event formapagtoRowDeleted As formapagtoRowChangeEventHandler
        
    End Class
    
End Class
