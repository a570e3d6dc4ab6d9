Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


' Operations of the service that part 002 calls and the other pieces of this proxy do not declare.
Partial Public Class ServiceNVRetaguarda
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CB_ConfigurarEnvioAutomatico", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CB_ConfigurarEnvioAutomatico(ByVal wn_registro As Integer, ByVal tbEnvio As System.Data.DataTable) As System.Data.DataTable
        ' Every operation in this class has the same shape. Invoke finds the proxy method named by
        ' the string, writes the arguments as a wrapped literal body whose element names are the
        ' parameter names, posts it synchronously to Url and deserializes the reply. Here tbEnvio
        ' goes second, after wn_registro.
        Dim results() As Object = Me.Invoke("CB_ConfigurarEnvioAutomatico", New Object() {wn_registro, tbEnvio})
        ' results(0) is the operation's return value, since no ByRef parameters exist. An
        ' unexpected type throws InvalidCastException here rather than later in the caller.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CB_ReativarCashback_MassaDataPercentual", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CB_ReativarCashback_MassaDataPercentual(ByVal wn_registro As Integer, ByVal wn_validade As Integer, ByVal wn_percentual As Single, ByVal tbCodigos As System.Data.DataTable) As System.Data.DataTable
        ' wn_percentual is a Single and is written as an xs:float, which keeps about seven
        ' significant digits: 12.5 travels exactly, while 12.3456789 arrives rounded. wn_validade
        ' goes before it as a plain Integer, and tbCodigos goes last.
        Dim results() As Object = Me.Invoke("CB_ReativarCashback_MassaDataPercentual", New Object() {wn_registro, wn_validade, wn_percentual, tbCodigos})
        ' tbCodigos was only serialized into the request, so any changes the server makes to its
        ' rows do not come back in the caller's table object; only this returned table carries the
        ' answer.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CB_RenegociarCashback", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CB_RenegociarCashback(ByVal wn_registro As Integer, ByVal wn_codcashback As Integer, ByVal wn_validade As Integer, ByVal wn_percentual As Single) As System.Data.DataTable
        ' The four scalars go out in declared order. wn_validade and wn_percentual keep the same
        ' relative order as in the mass reactivation call above, but here a single Integer,
        ' wn_codcashback, takes the place of the tbCodigos table.
        Dim results() As Object = Me.Invoke("CB_RenegociarCashback", New Object() {wn_registro, wn_codcashback, wn_validade, wn_percentual})
        ' The server's table is returned as it arrives, with no row or column check on this side,
        ' so callers must inspect its contents themselves.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CB_SelectContatoLoja", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CB_SelectContatoLoja(ByVal wn_registro As Integer, ByVal wn_periodo As Integer, ByVal wd_validade1 As Date, ByVal wd_validade2 As Date, ByVal wn_codtipo As Integer, ByVal wn_codloja As Integer, ByVal wc_vendedor As String) As System.Data.DataTable
        ' wd_validade1 and wd_validade2 are sent as xs:dateTime values in the order given. The
        ' proxy does not compare them, so a reversed range reaches the server unchanged.
        ' wc_vendedor is sent as text, with XML-special characters escaped.
        Dim results() As Object = Me.Invoke("CB_SelectContatoLoja", New Object() {wn_registro, wn_periodo, wd_validade1, wd_validade2, wn_codtipo, wn_codloja, wc_vendedor})
        ' Casts the single reply value to DataTable. A network failure never reaches this line,
        ' because Invoke raises a WebException first.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Compras_Conciliacao_XML_VerificarRecebido", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Compras_Conciliacao_XML_VerificarRecebido(ByVal wn_registro As Integer, ByVal wn_codigo As Integer) As System.Data.DataTable
        ' Only wn_registro and wn_codigo are sent. The operation name string must match this
        ' method's name exactly, because Invoke uses it to fetch the cached SOAP metadata, and a
        ' mismatch fails at call time rather than at compile time.
        Dim results() As Object = Me.Invoke("Compras_Conciliacao_XML_VerificarRecebido", New Object() {wn_registro, wn_codigo})
        ' Returns the deserialized table directly to the caller.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsCR_agrupado_grupo_vendedor", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsCR_agrupado_grupo_vendedor(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_cod_marca As Integer, ByVal wn_codtipo As Integer, ByVal wc_grupo As String, ByVal tbGrupos As System.Data.DataTable, ByVal wc_genero As String, ByVal tbGeneros As System.Data.DataTable, ByVal wc_categoria As String, ByVal tbCategorias As System.Data.DataTable) As System.Data.DataTable
        ' Eleven arguments go out, including three adjacent string and table pairs: wc_grupo with
        ' tbGrupos, wc_genero with tbGeneros, and wc_categoria with tbCategorias. Every table
        ' needs a TableName, or serialization throws before the request is posted.
        Dim results() As Object = Me.Invoke("dsCR_agrupado_grupo_vendedor", New Object() {wn_registro, wd_inicio, wd_final, wn_cod_marca, wn_codtipo, wc_grupo, tbGrupos, wc_genero, tbGeneros, wc_categoria, tbCategorias})
        ' The reply is a single DataTable, even though several filter tables went out.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsCR_Estoque_Vendas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsCR_Estoque_Vendas(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_marca As Integer, ByVal wn_loja As Integer, ByVal wc_categoria_tipo As String, ByVal tbCategorias As System.Data.DataTable, ByVal wc_subcategoria_tipo As String, ByVal tbSubcategorias As System.Data.DataTable) As System.Data.DataSet
        ' Nine values go out: two date bounds, wn_marca and wn_loja, then a string and table pair
        ' for categories and another for subcategories. The reply is a DataSet, so one response
        ' can carry several result tables.
        Dim results() As Object = Me.Invoke("dsCR_Estoque_Vendas", New Object() {wn_registro, wd_inicio, wd_final, wn_marca, wn_loja, wc_categoria_tipo, tbCategorias, wc_subcategoria_tipo, tbSubcategorias})
        ' Callers reach the returned tables through the Tables collection of this DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsCR_EstoquePassadoTeorico_Custo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsCR_EstoquePassadoTeorico_Custo(ByVal wn_registro As Integer, ByVal wd_data As Date, ByVal wn_codigoloja As Integer, ByVal wn_marca As Integer, ByVal wn_tipoconsulta As Integer) As System.Data.DataSet
        ' Sends a single date, wd_data, rather than a range, then wn_codigoloja, wn_marca and
        ' wn_tipoconsulta. wn_tipoconsulta travels as a plain xs:int, so the proxy imposes no
        ' range on it.
        Dim results() As Object = Me.Invoke("dsCR_EstoquePassadoTeorico_Custo", New Object() {wn_registro, wd_data, wn_codigoloja, wn_marca, wn_tipoconsulta})
        ' The deserialized DataSet is cast and returned without inspection.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsCR_EstoquePassadoTeoricoModelo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsCR_EstoquePassadoTeoricoModelo(ByVal wn_registro As Integer, ByVal wd_data As Date, ByVal wn_codigoloja As Integer, ByVal wn_marca As Integer) As System.Data.DataSet
        ' Uses the same first four arguments, in the same order, as the _Custo variant above, but
        ' without wn_tipoconsulta. Because wrapped elements are named after parameters, renaming
        ' wn_codigoloja here would change the element the server reads.
        Dim results() As Object = Me.Invoke("dsCR_EstoquePassadoTeoricoModelo", New Object() {wn_registro, wd_data, wn_codigoloja, wn_marca})
        ' Returns the DataSet as deserialized from the reply.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsCR_EstoquePassadoTeoricoPadraoModelo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsCR_EstoquePassadoTeoricoPadraoModelo(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_marca As Integer) As System.Data.DataSet
        ' Unlike the two calls above, no date is sent; only wn_registro, wn_codigoloja and
        ' wn_marca go out, in that order.
        Dim results() As Object = Me.Invoke("dsCR_EstoquePassadoTeoricoPadraoModelo", New Object() {wn_registro, wn_codigoloja, wn_marca})
        ' The result is again a DataSet, cast from the first reply slot.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsCR_melhores_marcas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsCR_melhores_marcas(ByVal wn_registro As Integer, ByVal wn_top As Integer, ByVal wn_ordem As Integer, ByVal wn_loja As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_grupo As Integer, ByVal tbCategorias As System.Data.DataTable) As System.Data.DataTable
        ' wn_top and wn_ordem come right after wn_registro and before wn_loja and the date pair.
        ' Both are Integers, so swapping them would compile and send each value under the other's
        ' element name: 10 and 1 would arrive as 1 and 10.
        Dim results() As Object = Me.Invoke("dsCR_melhores_marcas", New Object() {wn_registro, wn_top, wn_ordem, wn_loja, wd_inicio, wd_final, wn_grupo, tbCategorias})
        ' Returns one DataTable, cast from the first reply slot.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsCR_melhores_marcas_detalheloja", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsCR_melhores_marcas_detalheloja(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_marca As Integer, ByVal wn_grupo As Integer, ByVal tbCategorias As System.Data.DataTable) As System.Data.DataSet
        ' Here the dates come before wn_marca, while the call above puts wn_loja before its dates.
        ' Callers must follow each method's own signature rather than reuse an argument order from
        ' a neighbour.
        Dim results() As Object = Me.Invoke("dsCR_melhores_marcas_detalheloja", New Object() {wn_registro, wd_inicio, wd_final, wn_marca, wn_grupo, tbCategorias})
        ' This variant returns a DataSet, not a single table.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsCR_melhores_marcas_estoque", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsCR_melhores_marcas_estoque(ByVal wn_registro As Integer, ByVal wn_loja As Integer, ByVal wn_grupo As Integer, ByVal tbCategorias As System.Data.DataTable) As System.Data.DataTable
        ' No dates are sent; after wn_registro the call carries only wn_loja, wn_grupo and
        ' tbCategorias, and tbCategorias needs a TableName to be written.
        Dim results() As Object = Me.Invoke("dsCR_melhores_marcas_estoque", New Object() {wn_registro, wn_loja, wn_grupo, tbCategorias})
        ' Returns the reply table unchanged.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsCR_vendasloja_comparativo_anual", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsCR_vendasloja_comparativo_anual(ByVal wn_registro As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal wn_marca As Integer, ByVal wn_grupo As Integer, ByVal wn_genero As Integer, ByVal wn_categoria As Integer) As System.Data.DataSet
        ' wn_mes and wn_ano travel as separate Integers rather than as a Date, so no calendar
        ' check happens on this side. The four filter codes follow them in declared order.
        Dim results() As Object = Me.Invoke("dsCR_vendasloja_comparativo_anual", New Object() {wn_registro, wn_mes, wn_ano, wn_marca, wn_grupo, wn_genero, wn_categoria})
        ' Casts the reply to DataSet for the caller.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsDRE_carregar_iniciais_loja", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsDRE_carregar_iniciais_loja(ByVal wn_registro As Integer) As System.Data.DataSet
        ' Only wn_registro is sent, so the reply depends solely on that value and on the server's
        ' state at call time.
        Dim results() As Object = Me.Invoke("dsDRE_carregar_iniciais_loja", New Object() {wn_registro})
        ' The _semagrupar call below takes the same single argument and returns the same type, so
        ' swapping one call for the other compiles without change.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsDRE_carregar_iniciais_semagrupar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsDRE_carregar_iniciais_semagrupar(ByVal wn_registro As Integer) As System.Data.DataSet
        ' The request has the same shape as the _loja call above. Only the operation name string
        ' differs, and it, together with the SOAPAction in the attribute, selects the server
        ' operation.
        Dim results() As Object = Me.Invoke("dsDRE_carregar_iniciais_semagrupar", New Object() {wn_registro})
        ' Returns the DataSet from the first reply slot.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsDRE_carregar_valores_loja", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsDRE_carregar_valores_loja(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codloja As Integer, ByVal wn_codccusto As Integer, ByVal wn_codccustomatriz As Integer) As System.Data.DataSet
        ' Six arguments: the date pair, then wn_codloja, wn_codccusto and wn_codccustomatriz, all
        ' Integers. These three are easy to transpose, and a swap would still compile and send
        ' values under the wrong element names.
        Dim results() As Object = Me.Invoke("dsDRE_carregar_valores_loja", New Object() {wn_registro, wd_inicio, wd_final, wn_codloja, wn_codccusto, wn_codccustomatriz})
        ' Casts and returns the DataSet without reading it.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsDRE_carregar_valores_semagrupar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsDRE_carregar_valores_semagrupar(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codloja As Integer, ByVal wn_codccusto As Integer, ByVal wn_codccustomatriz As Integer) As System.Data.DataSet
        ' Takes the same six arguments in the same order as the _loja variant above, so the two
        ' argument lists must change together if either one changes.
        Dim results() As Object = Me.Invoke("dsDRE_carregar_valores_semagrupar", New Object() {wn_registro, wd_inicio, wd_final, wn_codloja, wn_codccusto, wn_codccustomatriz})
        ' Returns the DataSet exactly as the reply delivers it.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsGerencialVendasAnaliseGrafica_grafico", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsGerencialVendasAnaliseGrafica_grafico(ByVal wn_registro As Integer, ByVal wn_modalidade As Integer, ByVal tbLojas As System.Data.DataTable) As System.Data.DataTable
        ' wn_modalidade goes before tbLojas. No dates are sent here, unlike the _lista call below,
        ' which shares wn_modalidade and tbLojas.
        Dim results() As Object = Me.Invoke("dsGerencialVendasAnaliseGrafica_grafico", New Object() {wn_registro, wn_modalidade, tbLojas})
        ' A single DataTable comes back.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsGerencialVendasAnaliseGrafica_lista", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsGerencialVendasAnaliseGrafica_lista(ByVal wn_registro As Integer, ByVal wn_ordem As Integer, ByVal wn_top As Integer, ByVal wn_modalidade As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal tbLojas As System.Data.DataTable) As System.Data.DataTable
        ' Seven arguments, with wn_ordem before wn_top, the opposite order to
        ' dsCR_melhores_marcas, which sends wn_top first. tbLojas goes last, after the date pair.
        Dim results() As Object = Me.Invoke("dsGerencialVendasAnaliseGrafica_lista", New Object() {wn_registro, wn_ordem, wn_top, wn_modalidade, wd_inicio, wd_final, tbLojas})
        ' Returns the cast table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsInventario_modelos_com_estoque_categoria", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsInventario_modelos_com_estoque_categoria(ByVal wn_registro As Integer, ByVal wn_cod_loja As Integer, ByVal wn_codcategoria As Integer) As System.Data.DataTable
        ' This parameter is spelled wn_cod_loja, with an underscore. Under the wrapped style that
        ' spelling is the element name on the wire, so aligning it with wn_codloja elsewhere would
        ' change what the server reads.
        Dim results() As Object = Me.Invoke("dsInventario_modelos_com_estoque_categoria", New Object() {wn_registro, wn_cod_loja, wn_codcategoria})
        ' The reply table is returned untouched.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsRetiradafull_transferencia_modelo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsRetiradafull_transferencia_modelo(ByVal wn_registro As Integer, ByVal wn_codigo As Integer) As System.Data.DataTable
        ' Sends only wn_registro and wn_codigo, in that order.
        Dim results() As Object = Me.Invoke("dsRetiradafull_transferencia_modelo", New Object() {wn_registro, wn_codigo})
        ' Returns the table from the first reply slot without inspection.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsTransferenciafull_itens_transferencias", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsTransferenciafull_itens_transferencias(ByVal wn_registro As Integer, ByVal tbCodigos As System.Data.DataTable) As System.Data.DataTable
        ' tbCodigos carries many codes in one request, whereas the neighbouring
        ' _transferencia_modelo calls take a single wn_codigo.
        Dim results() As Object = Me.Invoke("dsTransferenciafull_itens_transferencias", New Object() {wn_registro, tbCodigos})
        ' Casts the reply to DataTable.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsTransferenciafull_transferencia_modelo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsTransferenciafull_transferencia_modelo(ByVal wn_registro As Integer, ByVal wn_codigo As Integer) As System.Data.DataTable
        ' Has the same two-argument shape as dsRetiradafull_transferencia_modelo; only the
        ' operation name string differs.
        Dim results() As Object = Me.Invoke("dsTransferenciafull_transferencia_modelo", New Object() {wn_registro, wn_codigo})
        ' Returns the deserialized table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmAlteracaoPrecoMassivo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmAlteracaoPrecoMassivo(ByVal wn_registro As Integer, ByVal tbProdutos As System.Data.DataTable, ByVal tblojas As System.Data.DataTable, ByVal wl_atualizarprecopedidocompra As Boolean) As System.Data.DataTable
        ' Two tables go out, tbProdutos then tblojas, followed by wl_atualizarprecopedidocompra as
        ' an XML boolean. The second table's parameter is spelled tblojas in lower case, and since
        ' XML names are case sensitive that spelling must stay as it is.
        Dim results() As Object = Me.Invoke("frmAlteracaoPrecoMassivo", New Object() {wn_registro, tbProdutos, tblojas, wl_atualizarprecopedidocompra})
        ' One DataTable comes back, whatever the size of the tables sent.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmCaixa_FecharAdmVelmerex", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmCaixa_FecharAdmVelmerex(ByVal wn_registro As Integer, ByVal wn_codigo As Integer) As System.Data.DataTable
        ' Sends two Integers. As with every call here, the thread blocks until the reply arrives
        ' or Timeout elapses, so a caller on a UI thread freezes for that time.
        Dim results() As Object = Me.Invoke("frmCaixa_FecharAdmVelmerex", New Object() {wn_registro, wn_codigo})
        ' Returns the cast table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmClientes_EfetividadeCadastro", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmClientes_EfetividadeCadastro(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date) As System.Data.DataTable
        ' Sends the date pair with no extra filter, while the Usuario and Vendedor variants below
        ' add wn_loja ahead of the dates.
        Dim results() As Object = Me.Invoke("frmClientes_EfetividadeCadastro", New Object() {wn_registro, wd_inicio, wd_final})
        ' Casts the reply to DataTable.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmClientes_EfetividadeCadastroUsuario", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmClientes_EfetividadeCadastroUsuario(ByVal wn_registro As Integer, ByVal wn_loja As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date) As System.Data.DataTable
        ' wn_loja comes before wd_inicio and wd_final, the same order as in the Vendedor variant
        ' below, so the two share one argument layout.
        Dim results() As Object = Me.Invoke("frmClientes_EfetividadeCadastroUsuario", New Object() {wn_registro, wn_loja, wd_inicio, wd_final})
        ' Returns the reply table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmClientes_EfetividadeCadastroVendedor", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmClientes_EfetividadeCadastroVendedor(ByVal wn_registro As Integer, ByVal wn_loja As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date) As System.Data.DataTable
        ' Takes the same arguments in the same order as the Usuario variant; only the operation
        ' name string selects which operation the server runs.
        Dim results() As Object = Me.Invoke("frmClientes_EfetividadeCadastroVendedor", New Object() {wn_registro, wn_loja, wd_inicio, wd_final})
        ' Casts the first reply slot.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmClientes_EfetividadeCashback", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmClientes_EfetividadeCashback(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_lojavirtual As Integer) As System.Data.DataTable
        ' Here the extra Integer, wn_lojavirtual, comes after the dates instead of before them as
        ' in the two variants above.
        Dim results() As Object = Me.Invoke("frmClientes_EfetividadeCashback", New Object() {wn_registro, wd_inicio, wd_final, wn_lojavirtual})
        ' Returns the deserialized table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmCompraGradeLivre_Estoque", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmCompraGradeLivre_Estoque(ByVal wn_registro As Integer, ByVal wn_codigomodelo As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date) As System.Data.DataSet
        ' wn_codigomodelo precedes the date pair. The result is a DataSet, so more than one table
        ' can come back from one call.
        Dim results() As Object = Me.Invoke("frmCompraGradeLivre_Estoque", New Object() {wn_registro, wn_codigomodelo, wd_inicio, wd_final})
        ' Casts the reply to DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmConciliacao_carregaconciliacao_wbuy", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmConciliacao_carregaconciliacao_wbuy(ByVal wn_registro As Integer, ByVal wn_codarquivo As Integer, ByVal wn_codloja As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codadm As Integer) As System.Data.DataSet
        ' Six arguments, with wn_codarquivo and wn_codloja before the dates and wn_codadm after
        ' them. Position matters because all four codes are Integers.
        Dim results() As Object = Me.Invoke("frmConciliacao_carregaconciliacao_wbuy", New Object() {wn_registro, wn_codarquivo, wn_codloja, wd_inicio, wd_final, wn_codadm})
        ' Returns the DataSet from the first reply slot.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmLojasCartaoProprio_Salvar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmLojasCartaoProprio_Salvar(ByVal wn_registro As Integer, ByVal tbParametros As System.Data.DataTable, ByVal tbParcelamento As System.Data.DataTable) As System.Data.DataTable
        ' Both tables, tbParametros then tbParcelamento, go in the same request, and each must
        ' have a TableName to be written.
        Dim results() As Object = Me.Invoke("frmLojasCartaoProprio_Salvar", New Object() {wn_registro, tbParametros, tbParcelamento})
        ' One result table comes back for the pair sent.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_AlteracaoSkuPai", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_AlteracaoSkuPai(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wl_usarskuantigo As Boolean, ByVal wc_skuantigo As String) As System.Data.DataTable
        ' wl_usarskuantigo is sent as a boolean next to wc_skuantigo. The proxy sends both
        ' whatever their values, so the string goes out even when the flag is False.
        Dim results() As Object = Me.Invoke("frmMP_AlteracaoSkuPai", New Object() {wn_registro, wn_codigo, wl_usarskuantigo, wc_skuantigo})
        ' Returns the cast table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_AtribuirRegras", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_AtribuirRegras(ByVal wn_registro As Integer, ByVal tbCanal As System.Data.DataTable, ByVal tbContaCanal As System.Data.DataTable, ByVal tbContaFull As System.Data.DataTable) As System.Data.DataTable
        ' Three tables follow wn_registro in the order tbCanal, tbContaCanal, tbContaFull. All
        ' three share the DataTable type, so a misordered argument compiles and is sent under the
        ' wrong element name.
        Dim results() As Object = Me.Invoke("frmMP_AtribuirRegras", New Object() {wn_registro, tbCanal, tbContaCanal, tbContaFull})
        ' Casts the reply to DataTable.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_AtualizarTodosLogos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_AtualizarTodosLogos(ByVal wn_registro As Integer, ByVal wc_query As String) As System.Data.DataTable
        ' wc_query is sent as plain text inside the SOAP body. The serializer escapes characters
        ' such as < and &, so the server receives the same string that was passed here.
        Dim results() As Object = Me.Invoke("frmMP_AtualizarTodosLogos", New Object() {wn_registro, wc_query})
        ' Returns the table from the first reply slot.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_Auto_DataSincroPedidos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_Auto_DataSincroPedidos(ByVal wn_registro As Integer) As System.Data.DataTable
        ' Takes only wn_registro; the reply table is cast and passed back unchanged.
        Dim results() As Object = Me.Invoke("frmMP_Auto_DataSincroPedidos", New Object() {wn_registro})
        ' With Option Strict Off, this cast is checked only at run time.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_Auto_MudaStatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_Auto_MudaStatus(ByVal wn_registro As Integer, ByVal wn_codpedido As Integer, ByVal wn_codstatusde As Integer, ByVal wn_codstatuspara As Integer, ByVal wn_codusuario As Integer, ByVal wc_obs As String) As System.Data.DataTable
        ' The argument order is wn_codpedido, wn_codstatusde, wn_codstatuspara, then wn_codusuario
        ' and wc_obs. mp_ocorrencia_erro_web below puts wn_codusuario before the two status codes,
        ' so calls cannot be moved between them by renaming alone.
        Dim results() As Object = Me.Invoke("frmMP_Auto_MudaStatus", New Object() {wn_registro, wn_codpedido, wn_codstatusde, wn_codstatuspara, wn_codusuario, wc_obs})
        ' Returns the reply table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_Auto_Registro_Parado", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_Auto_Registro_Parado(ByVal wn_registro As Integer) As System.Data.DataTable
        ' Sends wn_registro alone, so the answer depends only on it and on what the server holds
        ' when the call arrives.
        Dim results() As Object = Me.Invoke("frmMP_Auto_Registro_Parado", New Object() {wn_registro})
        ' Casts the single reply value.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_Auto_RetornarProdutoAtualizaEstoque", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_Auto_RetornarProdutoAtualizaEstoque(ByVal wn_registro As Integer, ByVal wn_codproduto As Integer) As System.Data.DataTable
        ' wn_codproduto is the only argument after wn_registro. Like every Integer parameter here,
        ' it is limited to the Int32 range, -2147483648 to 2147483647.
        Dim results() As Object = Me.Invoke("frmMP_Auto_RetornarProdutoAtualizaEstoque", New Object() {wn_registro, wn_codproduto})
        ' Returns the cast table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_Auto_RevogarPedidoConfirmadoEmitido", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_Auto_RevogarPedidoConfirmadoEmitido(ByVal wn_registro As Integer, ByVal wn_codpedido As Integer, ByVal wn_usuario As Integer, ByVal wn_lojaentra As Integer, ByVal wn_lojasai As Integer, ByVal wn_statusatual As Integer) As System.Data.DataTable
        ' Six Integers in a fixed order, with wn_lojaentra before wn_lojasai. Exchanging these two
        ' would compile and send each value under the other's element name.
        Dim results() As Object = Me.Invoke("frmMP_Auto_RevogarPedidoConfirmadoEmitido", New Object() {wn_registro, wn_codpedido, wn_usuario, wn_lojaentra, wn_lojasai, wn_statusatual})
        ' Returns the reply table as received.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_Auto_RodizioQuantidadesAtendimento", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_Auto_RodizioQuantidadesAtendimento(ByVal wn_registro As Integer, ByVal wn_codigopedido As Integer, ByVal wn_lojaatende As Integer, ByVal wn_lojatransfereorigem As Integer, ByVal tbEstoqueTotal As System.Data.DataTable) As System.Data.DataTable
        ' Three Integers precede tbEstoqueTotal, which is serialized with its schema and rows into
        ' the request, so a large table means a large message and a longer blocking wait.
        Dim results() As Object = Me.Invoke("frmMP_Auto_RodizioQuantidadesAtendimento", New Object() {wn_registro, wn_codigopedido, wn_lojaatende, wn_lojatransfereorigem, tbEstoqueTotal})
        ' Casts the reply to DataTable.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_Auto_StatusEnviadoLote", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_Auto_StatusEnviadoLote(ByVal wn_registro As Integer, ByVal wn_codusuario As Integer, ByVal tbPedidos As System.Data.DataTable) As System.Data.DataTable
        ' wn_codusuario comes before tbPedidos here, while frmMP_VendaFulFillmentCancelamento
        ' below sends wn_usuario before its tbPedidos. The element names differ, so the two calls
        ' are not interchangeable.
        Dim results() As Object = Me.Invoke("frmMP_Auto_StatusEnviadoLote", New Object() {wn_registro, wn_codusuario, tbPedidos})
        ' Returns the cast table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_Auto_StatusTransferenciaMultipla", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_Auto_StatusTransferenciaMultipla(ByVal wn_registro As Integer, ByVal wn_codpedido As Integer) As System.Data.DataTable
        ' Sends only wn_codpedido after wn_registro.
        Dim results() As Object = Me.Invoke("frmMP_Auto_StatusTransferenciaMultipla", New Object() {wn_registro, wn_codpedido})
        ' Returns the table from the first reply slot.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_Auto_SubstituirTransferencia", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_Auto_SubstituirTransferencia(ByVal wn_registro As Integer, ByVal wn_codigotransferencia As Integer, ByVal wn_loja As Integer) As System.Data.DataTable
        ' Sends wn_codigotransferencia, then wn_loja. Both are Integers, so their order in the
        ' array decides which element each value fills.
        Dim results() As Object = Me.Invoke("frmMP_Auto_SubstituirTransferencia", New Object() {wn_registro, wn_codigotransferencia, wn_loja})
        ' Casts and returns the reply.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_Auto_TransferenciasManipular", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_Auto_TransferenciasManipular(ByVal wn_registro As Integer, ByVal wn_codpedido As Integer) As System.Data.DataSet
        ' Takes the same two arguments as frmMP_Auto_StatusTransferenciaMultipla, yet this call
        ' returns a DataSet rather than a single table.
        Dim results() As Object = Me.Invoke("frmMP_Auto_TransferenciasManipular", New Object() {wn_registro, wn_codpedido})
        ' Callers read the returned tables through the DataSet's Tables collection.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_AutoCarregarProcessos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_AutoCarregarProcessos(ByVal wn_registro As Integer, ByVal wn_periodo As Integer) As System.Data.DataSet
        ' wn_periodo is sent as an Integer, not as a date range, and the proxy passes along
        ' whatever value it gets.
        Dim results() As Object = Me.Invoke("frmMP_AutoCarregarProcessos", New Object() {wn_registro, wn_periodo})
        ' Returns the DataSet from the reply.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_AutoTipoDirecionamentoContaCanal", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_AutoTipoDirecionamentoContaCanal(ByVal wn_registro As Integer, ByVal wn_codcanal As Integer, ByVal wc_contacanal As String) As System.Data.DataTable
        ' wn_codcanal and wc_contacanal go out in that order, one as xs:int and one as text.
        Dim results() As Object = Me.Invoke("frmMP_AutoTipoDirecionamentoContaCanal", New Object() {wn_registro, wn_codcanal, wc_contacanal})
        ' Returns the reply table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_CarregaPedidoPicking", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_CarregaPedidoPicking(ByVal wn_registro As Integer, ByVal wn_codpedido As Integer) As System.Data.DataSet
        ' Loads by wn_codpedido, while frmMP_CarregaPedidosPicking below takes wn_codloja instead;
        ' both return a DataSet.
        Dim results() As Object = Me.Invoke("frmMP_CarregaPedidoPicking", New Object() {wn_registro, wn_codpedido})
        ' Casts the reply to DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_CarregaPedidosEmissaoNFELote", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_CarregaPedidosEmissaoNFELote(ByVal wn_registro As Integer) As System.Data.DataSet
        ' Only wn_registro goes out, and the reply is a DataSet.
        Dim results() As Object = Me.Invoke("frmMP_CarregaPedidosEmissaoNFELote", New Object() {wn_registro})
        ' Returns the DataSet untouched.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_CarregaPedidosOpcoes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_CarregaPedidosOpcoes(ByVal wn_registro As Integer, ByVal wn_tipoconsulta As Integer, ByVal wn_codpedido As Integer, ByVal wn_codgrupo As Integer, ByVal wd_dtInicio As Date, ByVal wd_dtfinal As Date, ByVal wn_codstatus As Integer, ByVal wn_codloja As Integer, ByVal wn_codcanal As Integer) As System.Data.DataSet
        ' Nine arguments. The date parameters are spelled wd_dtInicio and wd_dtfinal in mixed
        ' case, and because wrapped element names copy parameter names exactly, changing that case
        ' would change the XML the server reads.
        Dim results() As Object = Me.Invoke("frmMP_CarregaPedidosOpcoes", New Object() {wn_registro, wn_tipoconsulta, wn_codpedido, wn_codgrupo, wd_dtInicio, wd_dtfinal, wn_codstatus, wn_codloja, wn_codcanal})
        ' Returns the DataSet from the first reply slot.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_CarregaPedidosPicking", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_CarregaPedidosPicking(ByVal wn_registro As Integer, ByVal wn_codloja As Integer) As System.Data.DataSet
        ' Sends wn_codloja, not a wn_codpedido.
        Dim results() As Object = Me.Invoke("frmMP_CarregaPedidosPicking", New Object() {wn_registro, wn_codloja})
        ' The DataSet reply is returned without inspection.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_CarregarEmissaoFulfillment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_CarregarEmissaoFulfillment(ByVal wn_registro As Integer, ByVal wn_codpedido As Integer) As System.Data.DataSet
        ' Sends wn_codpedido after wn_registro.
        Dim results() As Object = Me.Invoke("frmMP_CarregarEmissaoFulfillment", New Object() {wn_registro, wn_codpedido})
        ' Returns the DataSet as deserialized.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_ConsultarEstoqueFull", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_ConsultarEstoqueFull(ByVal wn_registro As Integer, ByVal wn_conta As Integer, ByVal wn_marca As Integer) As System.Data.DataTable
        ' Sends wn_conta, then wn_marca, both as xs:int.
        Dim results() As Object = Me.Invoke("frmMP_ConsultarEstoqueFull", New Object() {wn_registro, wn_conta, wn_marca})
        ' Casts the reply to DataTable.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_CriarFilaEstoqueTotal", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_CriarFilaEstoqueTotal(ByVal wn_registro As Integer, ByVal wl_soagendar As Boolean, ByVal wd_data As Date, ByVal wl_cancelar As Boolean, ByVal wn_codmodelo As Integer) As Boolean
        ' Two Boolean flags, wl_soagendar and wl_cancelar, sit on either side of wd_data. The
        ' proxy sends all five values in every call, whatever their combination, and leaves their
        ' meaning to the server.
        Dim results() As Object = Me.Invoke("frmMP_CriarFilaEstoqueTotal", New Object() {wn_registro, wl_soagendar, wd_data, wl_cancelar, wn_codmodelo})
        ' This is the only call here whose reply is a Boolean. The deserialized value is converted
        ' by CType, and with Option Strict Off a reply of another type fails here at run time.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_efetivar_entrada_transferencia", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_efetivar_entrada_transferencia(ByVal wn_registro As Integer, ByVal wn_codigotransferencia As Integer, ByVal wn_codcontafull As Integer) As System.Data.DataTable
        ' Sends wn_codigotransferencia, then wn_codcontafull; their order matters because both are
        ' Integers.
        Dim results() As Object = Me.Invoke("frmMP_efetivar_entrada_transferencia", New Object() {wn_registro, wn_codigotransferencia, wn_codcontafull})
        ' Returns the reply table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_efetivar_retirada_full", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_efetivar_retirada_full(ByVal wn_registro As Integer, ByVal wn_codretirada As Integer, ByVal wn_codcontafull As Integer, ByVal wn_codloja As Integer) As System.Data.DataTable
        ' wn_codretirada, wn_codcontafull and wn_codloja follow wn_registro; compared with the
        ' entrada call above, this one adds wn_codloja.
        Dim results() As Object = Me.Invoke("frmMP_efetivar_retirada_full", New Object() {wn_registro, wn_codretirada, wn_codcontafull, wn_codloja})
        ' Casts the first reply slot.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_EfetivarLancarEstoqueFull", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_EfetivarLancarEstoqueFull(ByVal wn_registro As Integer, ByVal wn_contafull As Integer, ByVal tbDiferencas As System.Data.DataTable) As System.Data.DataTable
        ' tbDiferencas goes after wn_contafull. This parameter is spelled wn_contafull while the
        ' calls above use wn_codcontafull, and each spelling is its own element name.
        Dim results() As Object = Me.Invoke("frmMP_EfetivarLancarEstoqueFull", New Object() {wn_registro, wn_contafull, tbDiferencas})
        ' Returns the reply table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_Excluir_RetiradaFull", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_Excluir_RetiradaFull(ByVal wn_registro As Integer, ByVal wn_codigotransferencia As Integer) As System.Data.DataTable
        ' Sends a parameter named wn_codigotransferencia even though the operation name says
        ' RetiradaFull. The parameter name, not its meaning, fixes which element the server reads.
        Dim results() As Object = Me.Invoke("frmMP_Excluir_RetiradaFull", New Object() {wn_registro, wn_codigotransferencia})
        ' Casts the reply to DataTable.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_Excluir_TransferenciaFull", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_Excluir_TransferenciaFull(ByVal wn_registro As Integer, ByVal wn_codigotransferencia As Integer) As System.Data.DataTable
        ' The request has the same shape as frmMP_Excluir_RetiradaFull; only the operation name
        ' string tells the server which one to run.
        Dim results() As Object = Me.Invoke("frmMP_Excluir_TransferenciaFull", New Object() {wn_registro, wn_codigotransferencia})
        ' Returns the table from the reply.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_Incluir_Itens_RetiradaFull", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_Incluir_Itens_RetiradaFull(ByVal wn_registro As Integer, ByVal wn_codigotransferencia As Integer, ByVal tbItens As System.Data.DataTable) As System.Data.DataTable
        ' Sends wn_codigotransferencia and tbItens. The table is written with its schema, and a
        ' table without a TableName cannot be serialized.
        Dim results() As Object = Me.Invoke("frmMP_Incluir_Itens_RetiradaFull", New Object() {wn_registro, wn_codigotransferencia, tbItens})
        ' Returns the cast table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_Incluir_Itens_TransferenciaFull", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_Incluir_Itens_TransferenciaFull(ByVal wn_registro As Integer, ByVal wn_codigotransferencia As Integer, ByVal tbItens As System.Data.DataTable, ByVal tbTransferencias As System.Data.DataTable) As System.Data.DataTable
        ' Compared with the RetiradaFull variant above, this adds tbTransferencias after tbItens.
        ' Both are DataTables, so their order must follow the signature.
        Dim results() As Object = Me.Invoke("frmMP_Incluir_Itens_TransferenciaFull", New Object() {wn_registro, wn_codigotransferencia, tbItens, tbTransferencias})
        ' Casts the reply to DataTable.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_LancarFretePedidosInternos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_LancarFretePedidosInternos(ByVal wn_registro As Integer, ByVal tbFaixas As System.Data.DataTable) As System.Data.DataTable
        ' Sends the tbFaixas table with no wn_codregra, unlike frmMP_LancarRegraFrete below, which
        ' puts wn_codregra before it.
        Dim results() As Object = Me.Invoke("frmMP_LancarFretePedidosInternos", New Object() {wn_registro, tbFaixas})
        ' Returns the reply table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_LancarRegraFrete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_LancarRegraFrete(ByVal wn_registro As Integer, ByVal wn_codregra As Integer, ByVal tbFaixas As System.Data.DataTable) As System.Data.DataTable
        ' wn_codregra precedes tbFaixas in the array, matching the declared order.
        Dim results() As Object = Me.Invoke("frmMP_LancarRegraFrete", New Object() {wn_registro, wn_codregra, tbFaixas})
        ' Casts the first reply slot.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_ProdutosMarketplace_Painel", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_ProdutosMarketplace_Painel(ByVal wn_registro As Integer, ByVal wc_modelo As String, ByVal wn_codmarca As Integer) As System.Data.DataTable
        ' wc_modelo is text and wn_codmarca is an Integer. The string is escaped by the serializer
        ' but not trimmed or validated here.
        Dim results() As Object = Me.Invoke("frmMP_ProdutosMarketplace_Painel", New Object() {wn_registro, wc_modelo, wn_codmarca})
        ' Returns the reply table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_SplitProdutosDevolucao", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_SplitProdutosDevolucao(ByVal wn_registro As Integer, ByVal wn_codpedido As Integer) As System.Data.DataTable
        ' Sends wn_codpedido after wn_registro.
        Dim results() As Object = Me.Invoke("frmMP_SplitProdutosDevolucao", New Object() {wn_registro, wn_codpedido})
        ' Returns the deserialized table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_TransferenciasMultiplasEfetivar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_TransferenciasMultiplasEfetivar(ByVal wn_registro As Integer, ByVal wn_codpedido As Integer, ByVal wn_codstatusde As Integer, ByVal wn_codstatuspara As Integer, ByVal wn_codusuario As Integer, ByVal wc_obs As String, ByVal tbCabec As System.Data.DataTable, ByVal tbItem As System.Data.DataTable, ByVal wn_codloja As Integer) As System.Data.DataTable
        ' Nine arguments. The first six match frmMP_Auto_MudaStatus in name and order, then come
        ' tbCabec, tbItem and finally wn_codloja. Because wn_codloja sits after the tables, moving
        ' it would shift the position of every later value.
        Dim results() As Object = Me.Invoke("frmMP_TransferenciasMultiplasEfetivar", New Object() {wn_registro, wn_codpedido, wn_codstatusde, wn_codstatuspara, wn_codusuario, wc_obs, tbCabec, tbItem, wn_codloja})
        ' One table comes back for the whole header and item set.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_VendaFulFillmentCancelamento", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_VendaFulFillmentCancelamento(ByVal wn_registro As Integer, ByVal wn_usuario As Integer, ByVal tbPedidos As System.Data.DataTable) As System.Data.DataTable
        ' wn_usuario, not wn_codusuario, precedes tbPedidos here, and that spelling is the element
        ' name that is sent.
        Dim results() As Object = Me.Invoke("frmMP_VendaFulFillmentCancelamento", New Object() {wn_registro, wn_usuario, tbPedidos})
        ' Returns the cast table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmMP_VendaFulFillmentSalvar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmMP_VendaFulFillmentSalvar(ByVal wn_registro As Integer, ByVal wn_codpedidomp As Integer, ByVal wn_codcontafull As Integer, ByVal dsVenda As System.Data.DataSet) As System.Data.DataTable
        ' dsVenda is a whole DataSet, serialized with all its tables into this one request, while
        ' the reply is a single DataTable.
        Dim results() As Object = Me.Invoke("frmMP_VendaFulFillmentSalvar", New Object() {wn_registro, wn_codpedidomp, wn_codcontafull, dsVenda})
        ' Casts the reply to DataTable.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmNFE_AlterarStatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmNFE_AlterarStatus(ByVal wn_registro As Integer, ByVal wn_status As Integer, ByVal tbCodigos As System.Data.DataTable) As System.Data.DataTable
        ' wn_status goes before tbCodigos, so one status value travels with a whole table of codes
        ' in a single request.
        Dim results() As Object = Me.Invoke("frmNFE_AlterarStatus", New Object() {wn_registro, wn_status, tbCodigos})
        ' Returns the reply table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmNFE_AtualizarEmissor", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmNFE_AtualizarEmissor(ByVal wn_registro As Integer, ByVal tbLoja As System.Data.DataTable, ByVal tbDetalhe As System.Data.DataTable) As System.Data.DataTable
        ' tbLoja and tbDetalhe travel together in one request, and each needs a TableName to be
        ' written.
        Dim results() As Object = Me.Invoke("frmNFE_AtualizarEmissor", New Object() {wn_registro, tbLoja, tbDetalhe})
        ' Casts the first reply slot.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmNFE_CapturarXML_AgruparProdutos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmNFE_CapturarXML_AgruparProdutos(ByVal wn_registro As Integer, ByVal wn_codigocabec As Integer, ByVal tbProdutos As System.Data.DataTable) As System.Data.DataTable
        ' Sends wn_codigocabec, then tbProdutos.
        Dim results() As Object = Me.Invoke("frmNFE_CapturarXML_AgruparProdutos", New Object() {wn_registro, wn_codigocabec, tbProdutos})
        ' Returns the reply table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmNFE_cfop_permissao_credito_salvar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmNFE_cfop_permissao_credito_salvar(ByVal wn_registro As Integer, ByVal wn_codcfop As Integer, ByVal tbAliquotas As System.Data.DataTable) As System.Data.DataTable
        ' Sends wn_codcfop, then tbAliquotas, in declared order.
        Dim results() As Object = Me.Invoke("frmNFE_cfop_permissao_credito_salvar", New Object() {wn_registro, wn_codcfop, tbAliquotas})
        ' Casts the reply to DataTable.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmNFE_EditarLivre", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmNFE_EditarLivre(ByVal wn_registro As Integer, ByVal wn_codigonota As Integer, ByVal tbCabec As System.Data.DataTable, ByVal tbItens As System.Data.DataTable) As System.Data.DataTable
        ' wn_codigonota comes first, then tbCabec and tbItens as separate tables, all in one
        ' request.
        Dim results() As Object = Me.Invoke("frmNFE_EditarLivre", New Object() {wn_registro, wn_codigonota, tbCabec, tbItens})
        ' Returns the table from the reply.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmNFE_EmissorDetalhadoSimNao", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmNFE_EmissorDetalhadoSimNao(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wl_detalhado As Boolean) As System.Data.DataTable
        ' wl_detalhado is sent as an XML boolean, true or false, together with wn_codigoloja.
        Dim results() As Object = Me.Invoke("frmNFE_EmissorDetalhadoSimNao", New Object() {wn_registro, wn_codigoloja, wl_detalhado})
        ' Returns the cast table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmNFE_ExcluirRepositorio", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmNFE_ExcluirRepositorio(ByVal wn_registro As Integer, ByVal wn_codigo As Integer) As System.Data.DataTable
        ' Sends only wn_registro and wn_codigo.
        Dim results() As Object = Me.Invoke("frmNFE_ExcluirRepositorio", New Object() {wn_registro, wn_codigo})
        ' Returns the reply table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmNFE_LimparConciliacao", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmNFE_LimparConciliacao(ByVal wn_registro As Integer, ByVal wn_codigo As Integer) As System.Data.DataTable
        ' Has the same two-argument shape as frmNFE_ExcluirRepositorio; the operation name string
        ' alone sets which operation runs.
        Dim results() As Object = Me.Invoke("frmNFE_LimparConciliacao", New Object() {wn_registro, wn_codigo})
        ' Casts the first reply slot.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmNFE_LojasDistribuicao", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmNFE_LojasDistribuicao(ByVal wn_registro As Integer, ByVal tbLojas As System.Data.DataTable) As System.Data.DataTable
        ' tbLojas is the only value sent after wn_registro.
        Dim results() As Object = Me.Invoke("frmNFE_LojasDistribuicao", New Object() {wn_registro, tbLojas})
        ' Returns the reply table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmNFE_NotaSalvar_Cancelamento", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmNFE_NotaSalvar_Cancelamento(ByVal wn_registro As Integer, ByVal wn_codnota As Integer, ByVal wc_xmlsat As String, ByVal wc_linkpublico As String) As System.Data.DataTable
        ' wc_xmlsat and wc_linkpublico are strings. An XML document passed in wc_xmlsat is sent as
        ' escaped text inside the SOAP body, not as nested elements, and the server receives the
        ' same characters.
        Dim results() As Object = Me.Invoke("frmNFE_NotaSalvar_Cancelamento", New Object() {wn_registro, wn_codnota, wc_xmlsat, wc_linkpublico})
        ' Casts the reply to DataTable.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmNFE_NotaSalvar_CCe", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmNFE_NotaSalvar_CCe(ByVal wn_registro As Integer, ByVal wn_codnota As Integer, ByVal wc_xmlsat As String, ByVal wc_linkpublico As String, ByVal wn_seq As Integer) As System.Data.DataTable
        ' Has the same first four arguments as the _Cancelamento call above, with wn_seq added
        ' last.
        Dim results() As Object = Me.Invoke("frmNFE_NotaSalvar_CCe", New Object() {wn_registro, wn_codnota, wc_xmlsat, wc_linkpublico, wn_seq})
        ' Returns the reply table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmNFE_NotaSalvar_InclusaoXML", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmNFE_NotaSalvar_InclusaoXML(ByVal wn_registro As Integer, ByVal wn_codnota As Integer, ByVal wc_xmlsat As String, ByVal wc_linkpublico As String, ByVal wd_data As Date, ByVal wn_tipo As Integer, ByVal wn_seq As Integer) As System.Data.DataTable
        ' wd_data and wn_tipo sit between wc_linkpublico and wn_seq, so wn_seq is seventh here,
        ' not fifth as in the _CCe call.
        Dim results() As Object = Me.Invoke("frmNFE_NotaSalvar_InclusaoXML", New Object() {wn_registro, wn_codnota, wc_xmlsat, wc_linkpublico, wd_data, wn_tipo, wn_seq})
        ' Casts the first reply slot.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmNFE_NotaSalvar_Inutilizacao", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmNFE_NotaSalvar_Inutilizacao(ByVal wn_registro As Integer, ByVal wn_emissor As Integer, ByVal wn_serie As Integer, ByVal wn_nota As Integer, ByVal wc_xmlsat As String, ByVal wc_linkpublico As String) As System.Data.DataTable
        ' wn_emissor, wn_serie and wn_nota come before the two strings, in the reverse of the
        ' layout in the other _NotaSalvar calls, where the strings follow wn_codnota.
        Dim results() As Object = Me.Invoke("frmNFE_NotaSalvar_Inutilizacao", New Object() {wn_registro, wn_emissor, wn_serie, wn_nota, wc_xmlsat, wc_linkpublico})
        ' Returns the reply table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmPR_aprovarcombo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmPR_aprovarcombo(ByVal wn_registro As Integer, ByVal wn_codigo As Integer) As System.Data.DataTable
        ' Sends wn_codigo after wn_registro.
        Dim results() As Object = Me.Invoke("frmPR_aprovarcombo", New Object() {wn_registro, wn_codigo})
        ' Casts the reply to DataTable.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmPR_CriarCombo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmPR_CriarCombo(ByVal wn_registro As Integer, ByVal wc_descricao As String, ByVal wn_codusuario As Integer, ByVal wn_tipo As Integer, ByVal wn_qtd As Integer, ByVal wn_valor As Single, ByVal tbLista As System.Data.DataTable) As System.Data.DataTable
        ' wn_valor is a Single, so it keeps about seven significant digits: 1234567.89 cannot be
        ' held exactly. wn_qtd is an Integer, and tbLista goes last.
        Dim results() As Object = Me.Invoke("frmPR_CriarCombo", New Object() {wn_registro, wc_descricao, wn_codusuario, wn_tipo, wn_qtd, wn_valor, tbLista})
        ' Returns the reply table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmPR_EditarListaCombo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmPR_EditarListaCombo(ByVal wn_registro As Integer, ByVal wn_codigocabec As Integer, ByVal wn_valor As Single, ByVal tbLista As System.Data.DataTable) As System.Data.DataTable
        ' wn_valor is a Single here as well, sent between wn_codigocabec and tbLista.
        Dim results() As Object = Me.Invoke("frmPR_EditarListaCombo", New Object() {wn_registro, wn_codigocabec, wn_valor, tbLista})
        ' Casts the first reply slot.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmPR_EditarProdutosCombo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmPR_EditarProdutosCombo(ByVal wn_registro As Integer, ByVal wn_codigocabec As Integer, ByVal wn_codlista As Integer, ByVal tbListaProdutos As System.Data.DataTable) As System.Data.DataTable
        ' wn_codigocabec and wn_codlista are both Integers that precede tbListaProdutos, so their
        ' order decides which element each value fills.
        Dim results() As Object = Me.Invoke("frmPR_EditarProdutosCombo", New Object() {wn_registro, wn_codigocabec, wn_codlista, tbListaProdutos})
        ' Returns the reply table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmPR_retorno_pendente", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmPR_retorno_pendente(ByVal wn_registro As Integer, ByVal wn_codigo As Integer) As System.Data.DataTable
        ' Sends wn_codigo only.
        Dim results() As Object = Me.Invoke("frmPR_retorno_pendente", New Object() {wn_registro, wn_codigo})
        ' Casts the reply to DataTable.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmPR_retorno_pendente_brinde", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmPR_retorno_pendente_brinde(ByVal wn_registro As Integer, ByVal wn_codigo As Integer) As System.Data.DataTable
        ' Has the same shape as frmPR_retorno_pendente, under a different operation name string.
        Dim results() As Object = Me.Invoke("frmPR_retorno_pendente_brinde", New Object() {wn_registro, wn_codigo})
        ' Returns the reply table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmPR_retorno_pendente_cancelado_combo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmPR_retorno_pendente_cancelado_combo(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_codstatus As Integer) As System.Data.DataTable
        ' Adds wn_codstatus after wn_codigo.
        Dim results() As Object = Me.Invoke("frmPR_retorno_pendente_cancelado_combo", New Object() {wn_registro, wn_codigo, wn_codstatus})
        ' Casts the first reply slot.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmTransfenciaAuto_VoltarPasso", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmTransfenciaAuto_VoltarPasso(ByVal wn_registro As Integer, ByVal wn_modelo As Integer) As System.Data.DataTable
        ' The operation name string must keep exactly the spelling frmTransfenciaAuto_VoltarPasso,
        ' because Invoke matches it against this method's name.
        Dim results() As Object = Me.Invoke("frmTransfenciaAuto_VoltarPasso", New Object() {wn_registro, wn_modelo})
        ' Returns the reply table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmUnidadesManutencao_IU", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmUnidadesManutencao_IU(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wl_fracionado As Boolean) As System.Data.DataTable
        ' Sends wn_codigo, wc_descricao and wl_fracionado, the last one as an XML boolean.
        Dim results() As Object = Me.Invoke("frmUnidadesManutencao_IU", New Object() {wn_registro, wn_codigo, wc_descricao, wl_fracionado})
        ' Casts the reply to DataTable.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mp_configurar_automatizacao", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function mp_configurar_automatizacao(ByVal wn_registro As Integer, ByVal tbParametros As System.Data.DataTable, ByVal tbLojaAtende As System.Data.DataTable, ByVal tbLojaTransfere As System.Data.DataTable, ByVal tbCanal As System.Data.DataTable, ByVal tbComputadores As System.Data.DataTable) As System.Data.DataTable
        ' Five tables follow wn_registro in the order tbParametros, tbLojaAtende, tbLojaTransfere,
        ' tbCanal, tbComputadores. Each one is written into the same request, so the message grows
        ' with all of them.
        Dim results() As Object = Me.Invoke("mp_configurar_automatizacao", New Object() {wn_registro, tbParametros, tbLojaAtende, tbLojaTransfere, tbCanal, tbComputadores})
        ' One result table comes back for the whole configuration.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mp_ocorrencia_erro_web", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function mp_ocorrencia_erro_web(ByVal wn_registro As Integer, ByVal wn_codpedido As Integer, ByVal wn_codusuario As Integer, ByVal wn_codstatusde As Integer, ByVal wn_codstatuspara As Integer, ByVal wc_obs As String) As System.Data.DataTable
        ' The order is wn_codpedido, wn_codusuario, wn_codstatusde, wn_codstatuspara, wc_obs,
        ' which puts the user before the two status codes, unlike frmMP_Auto_MudaStatus.
        Dim results() As Object = Me.Invoke("mp_ocorrencia_erro_web", New Object() {wn_registro, wn_codpedido, wn_codusuario, wn_codstatusde, wn_codstatuspara, wc_obs})
        ' Returns the reply table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mp_validardados_ibgestatus_web", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function mp_validardados_ibgestatus_web(ByVal wn_registro As Integer, ByVal wn_codpedido As Integer, ByVal wn_codigoibge As Integer, ByVal wn_codusuario As Integer, ByVal wn_codstatusde As Integer, ByVal wn_codstatuspara As Integer, ByVal wc_obs As String) As System.Data.DataTable
        ' Uses the same order as mp_ocorrencia_erro_web, with wn_codigoibge inserted between
        ' wn_codpedido and wn_codusuario.
        Dim results() As Object = Me.Invoke("mp_validardados_ibgestatus_web", New Object() {wn_registro, wn_codpedido, wn_codigoibge, wn_codusuario, wn_codstatusde, wn_codstatuspara, wc_obs})
        ' Casts the first reply slot.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NFE_DistribuicaoGravarVariaveisXML", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function NFE_DistribuicaoGravarVariaveisXML(ByVal wn_registro As Integer, ByVal tbControle As System.Data.DataTable, ByVal tbResumos As System.Data.DataTable, ByVal ds As System.Data.DataSet) As System.Data.DataTable
        ' Two tables and a whole DataSet go out together, so the request carries tbControle,
        ' tbResumos and every table in ds at once.
        Dim results() As Object = Me.Invoke("NFE_DistribuicaoGravarVariaveisXML", New Object() {wn_registro, tbControle, tbResumos, ds})
        ' The reply is a single DataTable.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/nfeConsulta_repositorioNFE_Morto", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function nfeConsulta_repositorioNFE_Morto(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_tipodata As Integer) As System.Data.DataTable
        ' wn_tipodata follows the date pair as a plain Integer, and the proxy does not check that
        ' wd_inicio precedes wd_final.
        Dim results() As Object = Me.Invoke("nfeConsulta_repositorioNFE_Morto", New Object() {wn_registro, wd_inicio, wd_final, wn_tipodata})
        ' Returns the reply table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
End Class
