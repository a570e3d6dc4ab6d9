Partial Class frmInicial

    ' Páginas, grupos e itens da ribbon para as telas que nenhuma outra abre (Tag: código de acesso).
    Private Sub InitializeRibbon()
        Me.RibbonPage1.Text = "Sistema"
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup13)
        Me.RibbonPageGroup13.Text = "Administração"
        Me.BarButtonItem1.Caption = "Acesso Clientes Velmerex"
        Me.BarButtonItem1.Tag = 410101
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BarButtonItem1)
        Me.BarButtonItem2.Caption = "Acesso Demonstrativo"
        Me.BarButtonItem2.Tag = 410102
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BarButtonItem2)
        Me.BarButtonItem3.Caption = "Administração de Ocorrências"
        Me.BarButtonItem3.Tag = 410103
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BarButtonItem3)
        Me.BarButtonItem4.Caption = "Arquivo de Códigos"
        Me.BarButtonItem4.Tag = 410104
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BarButtonItem4)
        Me.BarButtonItem5.Caption = "Configurar Log"
        Me.BarButtonItem5.Tag = 410105
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BarButtonItem5)
        Me.BarButtonItem6.Caption = "Configuração das Pastas Digitais"
        Me.BarButtonItem6.Tag = 410106
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BarButtonItem6)
        Me.BarButtonItem7.Caption = "Controle de Acesso"
        Me.BarButtonItem7.Tag = 410107
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BarButtonItem7)
        Me.BarButtonItem8.Caption = "Controle de Acesso Lojas"
        Me.BarButtonItem8.Tag = 410108
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BarButtonItem8)
        Me.BarButtonItem9.Caption = "Geranciamento de Licenças"
        Me.BarButtonItem9.Tag = 410109
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BarButtonItem9)
        Me.BarButtonItem10.Caption = "Gerar Arquivo de Carga Total para Loja"
        Me.BarButtonItem10.Tag = 410110
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BarButtonItem10)
        Me.BarButtonItem12.Caption = "Log de Transações"
        Me.BarButtonItem12.Tag = 410112
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BarButtonItem12)
        Me.BarButtonItem13.Caption = "Lojas"
        Me.BarButtonItem13.Tag = 410113
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BarButtonItem13)
        Me.BarButtonItem240.Caption = "Menu Personalizado"
        Me.BarButtonItem240.Tag = 410122
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BarButtonItem240)
        Me.BarButtonItem14.Caption = "Ocorrências Geral"
        Me.BarButtonItem14.Tag = 410114
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BarButtonItem14)
        Me.BarButtonItem15.Caption = "Outros Parâmetros"
        Me.BarButtonItem15.Tag = 410115
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BarButtonItem15)
        Me.BarButtonItem16.Caption = "Status da Comunicação com Lojas"
        Me.BarButtonItem16.Tag = 410116
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BarButtonItem16)
        Me.BarButtonItem18.Caption = "Tipo de Documento Digital Contas à Pagar"
        Me.BarButtonItem18.Tag = 410118
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BarButtonItem18)
        Me.BarButtonItem301.Caption = "Tipo de Documento Digital Funcionários"
        Me.BarButtonItem301.Tag = 410123
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BarButtonItem301)
        Me.BarButtonItem302.Caption = "Tipo de Documento Digital Crediário"
        Me.BarButtonItem302.Tag = 410124
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BarButtonItem302)
        Me.BarButtonItem20.Caption = "Usuários"
        Me.BarButtonItem20.Tag = 410119
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BarButtonItem20)
        Me.BarButtonItem21.Caption = "Usuários Representantes"
        Me.BarButtonItem21.Tag = 410120
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BarButtonItem21)
        Me.ribVELMEREX.Caption = "Velmerex"
        Me.ribVELMEREX.Tag = 410121
        Me.RibbonPageGroup13.ItemLinks.Add(Me.ribVELMEREX)
        Me.RibbonPage2.Text = "Cadastros"
        Me.RibbonPageGroup2.Text = "Cadastros"
        Me.BarButtonItem23.Caption = "Cadastro de Grades"
        Me.BarButtonItem23.Tag = 420102
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem23)
        Me.BarButtonItem24.Caption = "Cadastro de Motoristas"
        Me.BarButtonItem24.Tag = 420103
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem24)
        Me.BarButtonItem25.Caption = "Configuração de Campos para Clientes"
        Me.BarButtonItem25.Tag = 420104
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem25)
        Me.BarButtonItem26.Caption = "Feriados"
        Me.BarButtonItem26.Tag = 420105
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem26)
        Me.BarButtonItem27.Caption = "Formas de Pagamento"
        Me.BarButtonItem27.Tag = 420106
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem27)
        Me.BarButtonItem28.Caption = "Formas de Pagamento para Compras"
        Me.BarButtonItem28.Tag = 420107
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem28)
        Me.BarButtonItem29.Caption = "Link para Fotos"
        Me.BarButtonItem29.Tag = 420108
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem29)
        Me.BarButtonItem30.Caption = "Modelos e Fotos"
        Me.BarButtonItem30.Tag = 420109
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem30)
        Me.BarButtonItem31.Caption = "Unidade"
        Me.BarButtonItem31.Tag = 420110
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem31)
        Me.BarButtonItem212.Caption = "Modelos"
        Me.BarButtonItem212.Tag = 420111
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem212)
        Me.BarButtonItem213.Caption = "Marcas"
        Me.BarButtonItem213.Tag = 420112
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem213)
        Me.BarButtonItem214.Caption = "Categorias"
        Me.BarButtonItem214.Tag = 420113
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem214)
        Me.BarButtonItem215.Caption = "Modelos e Fotos - Pasta Digital"
        Me.BarButtonItem215.Tag = 420114
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem215)
        Me.BarButtonItem303.Caption = "Grupos"
        Me.BarButtonItem303.Tag = 420115
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem303)
        Me.BarButtonItem304.Caption = "Gêneros"
        Me.BarButtonItem304.Tag = 420116
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem304)
        Me.BarButtonItem305.Caption = "Coleções"
        Me.BarButtonItem305.Tag = 420117
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem305)
        Me.BarButtonItem306.Caption = "Subcategorias"
        Me.BarButtonItem306.Tag = 420118
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem306)
        Me.BarButtonItem307.Caption = "Cores"
        Me.BarButtonItem307.Tag = 420119
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem307)
        Me.BarButtonItem308.Caption = "Tamanhos"
        Me.BarButtonItem308.Tag = 420120
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem308)
        Me.BarButtonItem322.Caption = "Sexos"
        Me.BarButtonItem322.Tag = 420121
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem322)
        Me.BarButtonItem323.Caption = "Estados Civis"
        Me.BarButtonItem323.Tag = 420122
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem323)
        Me.BarButtonItem324.Caption = "Tipos de Residência"
        Me.BarButtonItem324.Tag = 420123
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem324)
        Me.BarButtonItem325.Caption = "Grupos de Clientes 1"
        Me.BarButtonItem325.Tag = 420124
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem325)
        Me.BarButtonItem329.Caption = "Grupos de Clientes 2"
        Me.BarButtonItem329.Tag = 420125
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem329)
        Me.RibbonPage3.Text = "Estoque"
        Me.RibbonPageGroup3.Text = "Estoque"
        Me.ribEstoqueDrasalin.Caption = "Estoque Anual Contábil"
        Me.ribEstoqueDrasalin.Tag = 430101
        Me.RibbonPageGroup3.ItemLinks.Add(Me.ribEstoqueDrasalin)
        Me.BarButtonItem32.Caption = "Fila de Atualização de Estoque"
        Me.BarButtonItem32.Tag = 430102
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem32)
        Me.BarButtonItem33.Caption = "Histórico de Alteração de Preço"
        Me.BarButtonItem33.Tag = 430103
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem33)
        Me.BarButtonItem34.Caption = "Inventários"
        Me.BarButtonItem34.Tag = 430104
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem34)
        Me.BarButtonItem35.Caption = "Transferências"
        Me.BarButtonItem35.Tag = 430105
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem35)
        Me.BarButtonItem36.Caption = "Transferências Pendentes"
        Me.BarButtonItem36.Tag = 430106
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem36)
        Me.BarButtonItem216.Caption = "Atualização Geral de Preços"
        Me.BarButtonItem216.Tag = 430107
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem216)
        Me.RibbonPage3.Groups.Add(Me.RibbonPageGroup22)
        Me.RibbonPageGroup22.Text = "Defeitos"
        Me.BarButtonItem37.Caption = "Defeitos por Fornecedor"
        Me.BarButtonItem37.Tag = 430201
        Me.RibbonPageGroup22.ItemLinks.Add(Me.BarButtonItem37)
        Me.BarButtonItem39.Caption = "Defeitos por Loja"
        Me.BarButtonItem39.Tag = 430203
        Me.RibbonPageGroup22.ItemLinks.Add(Me.BarButtonItem39)
        Me.RibbonPage4.Text = "Compras"
        Me.RibbonPageGroup4.Text = "Compras"
        Me.BarButtonItem41.Caption = "Conciliar XML de Pedido de Compra"
        Me.BarButtonItem41.Tag = 440102
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem41)
        Me.BarButtonItem42.Caption = "Notas de Mercadorias Recebidas"
        Me.BarButtonItem42.Tag = 440103
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem42)
        Me.BarButtonItem43.Caption = "Open"
        Me.BarButtonItem43.Tag = 440104
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem43)
        Me.BarButtonItem44.Caption = "Recebimentos sem Pedido de Compra"
        Me.BarButtonItem44.Tag = 440105
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem44)
        Me.BarButtonItem210.Caption = "Pedidos de Compra"
        Me.BarButtonItem210.Tag = 440106
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem210)
        Me.BarButtonItem211.Caption = "Fornecedores"
        Me.BarButtonItem211.Tag = 440107
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem211)
        Me.RibbonPage5.Text = "Vendas"
        Me.RibbonPageGroup5.Text = "Vendas"
        Me.ribDraveVex01.Caption = "Acompanhamento de Vendas"
        Me.ribDraveVex01.Tag = 460101
        Me.RibbonPageGroup5.ItemLinks.Add(Me.ribDraveVex01)
        Me.BarButtonItem45.Caption = "Cadastro de Clientes"
        Me.BarButtonItem45.Tag = 460102
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem45)
        Me.BarButtonItem46.Caption = "Demonstrativo Grupo"
        Me.BarButtonItem46.Tag = 460103
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem46)
        Me.BarButtonItem47.Caption = "Demonstrativo Grupo/Categoria"
        Me.BarButtonItem47.Tag = 460104
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem47)
        Me.BarButtonItem48.Caption = "Efetividade do Cadastro"
        Me.BarButtonItem48.Tag = 460105
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem48)
        Me.BarButtonItem49.Caption = "Gerencial Vendas Consolidado"
        Me.BarButtonItem49.Tag = 460106
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem49)
        Me.BarButtonItem50.Caption = "Movimentação de Caixa"
        Me.BarButtonItem50.Tag = 460107
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem50)
        Me.BarButtonItem51.Caption = "Operações de Venda"
        Me.BarButtonItem51.Tag = 460108
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem51)
        Me.BarButtonItem53.Caption = "Operações de Venda Excluídas"
        Me.BarButtonItem53.Tag = 460110
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem53)
        Me.BarButtonItem54.Caption = "Operações de Venda por Forma de Pagamento"
        Me.BarButtonItem54.Tag = 460111
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem54)
        Me.BarButtonItem55.Caption = "Pedidos/Comandas - Aberto/Cancelado/Vale Troca"
        Me.BarButtonItem55.Tag = 460112
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem55)
        Me.BarButtonItem56.Caption = "Perfil de Compras do Cliente - Frequência e Valores"
        Me.BarButtonItem56.Tag = 460113
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem56)
        Me.BarButtonItem57.Caption = "Sacola Cliente"
        Me.BarButtonItem57.Tag = 460114
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem57)
        Me.BarButtonItem58.Caption = "Vale Presente"
        Me.BarButtonItem58.Tag = 460115
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem58)
        Me.BarButtonItem59.Caption = "Vale Troca"
        Me.BarButtonItem59.Tag = 460116
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem59)
        Me.ribVendasGrupoZenmetec.Caption = "Vendas por Grupo de Pagamento - Diário"
        Me.ribVendasGrupoZenmetec.Tag = 460117
        Me.RibbonPageGroup5.ItemLinks.Add(Me.ribVendasGrupoZenmetec)
        Me.BarButtonItem219.Caption = "Listagem de Caixa"
        Me.BarButtonItem219.Tag = 460118
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem219)
        Me.BarButtonItem220.Caption = "Clientes"
        Me.BarButtonItem220.Tag = 460119
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem220)
        Me.BarButtonItem221.Caption = "Perfil de Compras do Cliente"
        Me.BarButtonItem221.Tag = 460120
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem221)
        Me.BarButtonItem309.Caption = "Autorização de Desconto"
        Me.BarButtonItem309.Tag = 460121
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem309)
        Me.BarButtonItem310.Caption = "Cadastrar Autorização de Desconto"
        Me.BarButtonItem310.Tag = 460122
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem310)
        Me.RibbonPage5.Groups.Add(Me.RibbonPageGroup18)
        Me.RibbonPageGroup18.Text = "Cashback"
        Me.BarButtonItem60.Caption = "Efetividade do Cashback"
        Me.BarButtonItem60.Tag = 460201
        Me.RibbonPageGroup18.ItemLinks.Add(Me.BarButtonItem60)
        Me.BarButtonItem61.Caption = "Gerar Crédito Cashback"
        Me.BarButtonItem61.Tag = 460202
        Me.RibbonPageGroup18.ItemLinks.Add(Me.BarButtonItem61)
        Me.cmdInstanciasWA.Caption = "Instâncias de Whatsapp"
        Me.cmdInstanciasWA.Tag = 460203
        Me.RibbonPageGroup18.ItemLinks.Add(Me.cmdInstanciasWA)
        Me.BarButtonItem62.Caption = "Parametros Cashback"
        Me.BarButtonItem62.Tag = 460204
        Me.RibbonPageGroup18.ItemLinks.Add(Me.BarButtonItem62)
        Me.BarButtonItem227.Caption = "Controle de Cashback"
        Me.BarButtonItem227.Tag = 460205
        Me.RibbonPageGroup18.ItemLinks.Add(Me.BarButtonItem227)
        Me.BarButtonItem228.Caption = "Utilização de Cashback"
        Me.BarButtonItem228.Tag = 460206
        Me.RibbonPageGroup18.ItemLinks.Add(Me.BarButtonItem228)
        Me.BarButtonItem238.Caption = "Contato com o Cliente Cashback"
        Me.BarButtonItem238.Tag = 460207
        Me.RibbonPageGroup18.ItemLinks.Add(Me.BarButtonItem238)
        Me.BarButtonItem311.Caption = "Tipo de Envio de SMS"
        Me.BarButtonItem311.Tag = 460208
        Me.RibbonPageGroup18.ItemLinks.Add(Me.BarButtonItem311)
        Me.RibbonPage5.Groups.Add(Me.RibbonPageGroup19)
        Me.RibbonPageGroup19.Text = "Cupom de Desconto"
        Me.BarButtonItem63.Caption = "Gerar Cupons de Desconto"
        Me.BarButtonItem63.Tag = 460301
        Me.RibbonPageGroup19.ItemLinks.Add(Me.BarButtonItem63)
        Me.BarButtonItem64.Caption = "Parametros do Cupom de Desconto"
        Me.BarButtonItem64.Tag = 460302
        Me.RibbonPageGroup19.ItemLinks.Add(Me.BarButtonItem64)
        Me.BarButtonItem65.Caption = "Utilização de Cupom de Desconto"
        Me.BarButtonItem65.Tag = 460303
        Me.RibbonPageGroup19.ItemLinks.Add(Me.BarButtonItem65)
        Me.BarButtonItem230.Caption = "Gerar Cupons de Desconto em R$"
        Me.BarButtonItem230.Tag = 460304
        Me.RibbonPageGroup19.ItemLinks.Add(Me.BarButtonItem230)
        Me.BarButtonItem231.Caption = "Parametros do Cupom de Desconto em R$"
        Me.BarButtonItem231.Tag = 460305
        Me.RibbonPageGroup19.ItemLinks.Add(Me.BarButtonItem231)
        Me.BarButtonItem232.Caption = "Utilização de Cupom de Desconto em R$"
        Me.BarButtonItem232.Tag = 460306
        Me.RibbonPageGroup19.ItemLinks.Add(Me.BarButtonItem232)
        Me.BarButtonItem233.Caption = "Controle de Cupom de Desconto"
        Me.BarButtonItem233.Tag = 460307
        Me.RibbonPageGroup19.ItemLinks.Add(Me.BarButtonItem233)
        Me.BarButtonItem234.Caption = "Controle de Cupom de Desconto em R$"
        Me.BarButtonItem234.Tag = 460308
        Me.RibbonPageGroup19.ItemLinks.Add(Me.BarButtonItem234)
        Me.BarButtonItem239.Caption = "Contato com o Cliente Cupom de Desconto"
        Me.BarButtonItem239.Tag = 460309
        Me.RibbonPageGroup19.ItemLinks.Add(Me.BarButtonItem239)
        Me.BarButtonItem287.Caption = "Cupons de Desconto"
        Me.BarButtonItem287.Tag = 460310
        Me.RibbonPageGroup19.ItemLinks.Add(Me.BarButtonItem287)
        Me.BarButtonItem288.Caption = "Cupons de Desconto em R$"
        Me.BarButtonItem288.Tag = 460311
        Me.RibbonPageGroup19.ItemLinks.Add(Me.BarButtonItem288)
        Me.RibbonPage5.Groups.Add(Me.RibbonPageGroup20)
        Me.RibbonPageGroup20.Text = "Promoções"
        Me.BarButtonItem66.Caption = "Combo de Produtos"
        Me.BarButtonItem66.Tag = 460401
        Me.RibbonPageGroup20.ItemLinks.Add(Me.BarButtonItem66)
        Me.BarButtonItem67.Caption = "Produtos Pontuados"
        Me.BarButtonItem67.Tag = 460402
        Me.RibbonPageGroup20.ItemLinks.Add(Me.BarButtonItem67)
        Me.BarButtonItem68.Caption = "Programação com Brinde"
        Me.BarButtonItem68.Tag = 460403
        Me.RibbonPageGroup20.ItemLinks.Add(Me.BarButtonItem68)
        Me.BarButtonItem69.Caption = "Programação de Promoções"
        Me.BarButtonItem69.Tag = 460404
        Me.RibbonPageGroup20.ItemLinks.Add(Me.BarButtonItem69)
        Me.BarButtonItem312.Caption = "Bancas de Promoção"
        Me.BarButtonItem312.Tag = 460405
        Me.RibbonPageGroup20.ItemLinks.Add(Me.BarButtonItem312)
        Me.RibbonPage5.Groups.Add(Me.RibbonPageGroup21)
        Me.RibbonPageGroup21.Text = "Comissões e Metas"
        Me.BarButtonItem70.Caption = "Comissões"
        Me.BarButtonItem70.Tag = 460501
        Me.RibbonPageGroup21.ItemLinks.Add(Me.BarButtonItem70)
        Me.BarButtonItem71.Caption = "Comissões por Grupo de Vendedor"
        Me.BarButtonItem71.Tag = 460502
        Me.RibbonPageGroup21.ItemLinks.Add(Me.BarButtonItem71)
        Me.BarButtonItem72.Caption = "Comissões Prêmios"
        Me.BarButtonItem72.Tag = 460503
        Me.RibbonPageGroup21.ItemLinks.Add(Me.BarButtonItem72)
        Me.BarButtonItem73.Caption = "Metas de Venda por Loja"
        Me.BarButtonItem73.Tag = 460504
        Me.RibbonPageGroup21.ItemLinks.Add(Me.BarButtonItem73)
        Me.BarButtonItem74.Caption = "Metas de Venda por Vendedor"
        Me.BarButtonItem74.Tag = 460505
        Me.RibbonPageGroup21.ItemLinks.Add(Me.BarButtonItem74)
        Me.BarButtonItem75.Caption = "Previsão de Comissões e Prêmios - Agrupado por Loja"
        Me.BarButtonItem75.Tag = 460506
        Me.RibbonPageGroup21.ItemLinks.Add(Me.BarButtonItem75)
        Me.BarButtonItem76.Caption = "Previsão de Comissões e Prêmios - Evolução Semestral"
        Me.BarButtonItem76.Tag = 460507
        Me.RibbonPageGroup21.ItemLinks.Add(Me.BarButtonItem76)
        Me.BarButtonItem313.Caption = "Comissões por Vendedor"
        Me.BarButtonItem313.Tag = 460508
        Me.RibbonPageGroup21.ItemLinks.Add(Me.BarButtonItem313)
        Me.BarButtonItem327.Caption = "Vendedores"
        Me.BarButtonItem327.Tag = 460509
        Me.RibbonPageGroup21.ItemLinks.Add(Me.BarButtonItem327)
        Me.BarButtonItem328.Caption = "Grupos de Vendedores"
        Me.BarButtonItem328.Tag = 460510
        Me.RibbonPageGroup21.ItemLinks.Add(Me.BarButtonItem328)
        Me.RibbonPage6.Text = "Financeiro"
        Me.RibbonPageGroup6.Text = "Contas a Pagar"
        Me.BarButtonItem77.Caption = "Central de Lançamentos - Provisões"
        Me.BarButtonItem77.Tag = 470101
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem77)
        Me.BarButtonItem78.Caption = "Centro de Custo"
        Me.BarButtonItem78.Tag = 470102
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem78)
        Me.BarButtonItem79.Caption = "Contas Pagas"
        Me.BarButtonItem79.Tag = 470103
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem79)
        Me.BarButtonItem80.Caption = "Contas por Período de Incidência"
        Me.BarButtonItem80.Tag = 470104
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem80)
        Me.BarButtonItem81.Caption = "Contas à Pagar"
        Me.BarButtonItem81.Tag = 470105
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem81)
        Me.BarButtonItem82.Caption = "Despesas Acumuladas"
        Me.BarButtonItem82.Tag = 470106
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem82)
        Me.BarButtonItem83.Caption = "Entradas e Saídas Agrupado por Conta Corrente"
        Me.BarButtonItem83.Tag = 470107
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem83)
        Me.BarButtonItem84.Caption = "Grupo de Conta"
        Me.BarButtonItem84.Tag = 470108
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem84)
        Me.BarButtonItem85.Caption = "Pagamentos por Loja"
        Me.BarButtonItem85.Tag = 470109
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem85)
        Me.BarButtonItem86.Caption = "SubGrupo de Conta"
        Me.BarButtonItem86.Tag = 470110
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem86)
        Me.BarButtonItem217.Caption = "Central de Lançamentos - Contas a Pagar"
        Me.BarButtonItem217.Tag = 470112
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem217)
        Me.BarButtonItem218.Caption = "Conta Corrente"
        Me.BarButtonItem218.Tag = 470113
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem218)
        Me.BarButtonItem314.Caption = "Provisões"
        Me.BarButtonItem314.Tag = 470114
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem314)
        Me.RibbonPage6.Groups.Add(Me.ribConciliacao)
        Me.ribConciliacao.Text = "Conciliação"
        Me.BarButtonItem88.Caption = "Baixa de Parcelas por Arquivo"
        Me.BarButtonItem88.Tag = 470201
        Me.ribConciliacao.ItemLinks.Add(Me.BarButtonItem88)
        Me.BarButtonItem89.Caption = "Consulta Parcelas de Venda"
        Me.BarButtonItem89.Tag = 470202
        Me.ribConciliacao.ItemLinks.Add(Me.BarButtonItem89)
        Me.BarButtonItem90.Caption = "Lançamentos Conciliados"
        Me.BarButtonItem90.Tag = 470203
        Me.ribConciliacao.ItemLinks.Add(Me.BarButtonItem90)
        Me.BarButtonItem91.Caption = "Lançamentos não Conciliados"
        Me.BarButtonItem91.Tag = 470204
        Me.ribConciliacao.ItemLinks.Add(Me.BarButtonItem91)
        Me.BarButtonItem326.Caption = "Leitura de Arquivo"
        Me.BarButtonItem326.Tag = 470205
        Me.ribConciliacao.ItemLinks.Add(Me.BarButtonItem326)
        Me.RibbonPage6.Groups.Add(Me.RibbonPageGroup17)
        Me.RibbonPageGroup17.Text = "Gerencial"
        Me.BarButtonItem92.Caption = "DRE Comparativo por Loja"
        Me.BarButtonItem92.Tag = 470301
        Me.RibbonPageGroup17.ItemLinks.Add(Me.BarButtonItem92)
        Me.BarButtonItem93.Caption = "DRE Comparativo por Período"
        Me.BarButtonItem93.Tag = 470302
        Me.RibbonPageGroup17.ItemLinks.Add(Me.BarButtonItem93)
        Me.BarButtonItem94.Caption = "DRE Gerencial"
        Me.BarButtonItem94.Tag = 470303
        Me.RibbonPageGroup17.ItemLinks.Add(Me.BarButtonItem94)
        Me.BarButtonItem95.Caption = "Gráfico por Centro de Custo"
        Me.BarButtonItem95.Tag = 470304
        Me.RibbonPageGroup17.ItemLinks.Add(Me.BarButtonItem95)
        Me.BarButtonItem96.Caption = "Gráfico por Grupo de Conta"
        Me.BarButtonItem96.Tag = 470305
        Me.RibbonPageGroup17.ItemLinks.Add(Me.BarButtonItem96)
        Me.BarButtonItem97.Caption = "Gráfico por Subgrupo de Conta"
        Me.BarButtonItem97.Tag = 470306
        Me.RibbonPageGroup17.ItemLinks.Add(Me.BarButtonItem97)
        Me.BarButtonItem99.Caption = "Previsão de Pagamento de Pedido"
        Me.BarButtonItem99.Tag = 470307
        Me.RibbonPageGroup17.ItemLinks.Add(Me.BarButtonItem99)
        Me.BarButtonItem100.Caption = "Previsão de Pagamento de Pedidos - Por mês"
        Me.BarButtonItem100.Tag = 470308
        Me.RibbonPageGroup17.ItemLinks.Add(Me.BarButtonItem100)
        Me.BarButtonItem101.Caption = "Previsão Financeira - Resumo"
        Me.BarButtonItem101.Tag = 470309
        Me.RibbonPageGroup17.ItemLinks.Add(Me.BarButtonItem101)
        Me.RibbonPage7.Text = "Crediário"
        Me.RibbonPageGroup7.Text = "Crediário"
        Me.BarButtonItem102.Caption = "A Receber Detalhado"
        Me.BarButtonItem102.Tag = 480101
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem102)
        Me.BarButtonItem103.Caption = "Aumento de Limite de Crédito por Quitação de Contratos"
        Me.BarButtonItem103.Tag = 480102
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem103)
        Me.BarButtonItem104.Caption = "Consulta Agrupado"
        Me.BarButtonItem104.Tag = 480103
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem104)
        Me.BarButtonItem105.Caption = "Contratos Emitidos"
        Me.BarButtonItem105.Tag = 480104
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem105)
        Me.BarButtonItem106.Caption = "Faixas de Desconto para Acordo a Vista"
        Me.BarButtonItem106.Tag = 480105
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem106)
        Me.BarButtonItem107.Caption = "Faixas de Desconto para Acordo Parcelado"
        Me.BarButtonItem107.Tag = 480106
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem107)
        Me.BarButtonItem108.Caption = "Faixas de Juros"
        Me.BarButtonItem108.Tag = 480107
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem108)
        Me.BarButtonItem109.Caption = "Integração Boa Vista"
        Me.BarButtonItem109.Tag = 480108
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem109)
        Me.BarButtonItem110.Caption = "Limite de Crédito Baseado na Renda"
        Me.BarButtonItem110.Tag = 480109
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem110)
        Me.BarButtonItem111.Caption = "Limites de Crédito por Faixa de Score"
        Me.BarButtonItem111.Tag = 480110
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem111)
        Me.BarButtonItem112.Caption = "Parâmetros Gerais de Crédito"
        Me.BarButtonItem112.Tag = 480111
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem112)
        Me.BarButtonItem113.Caption = "Posição Geral por Loja"
        Me.BarButtonItem113.Tag = 480112
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem113)
        Me.BarButtonItem114.Caption = "Posição Geral por Plano"
        Me.BarButtonItem114.Tag = 480113
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem114)
        Me.BarButtonItem116.Caption = "Pré Análise Novo Cliente"
        Me.BarButtonItem116.Tag = 480115
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem116)
        Me.BarButtonItem117.Caption = "Resumo Mensal Crediário"
        Me.BarButtonItem117.Tag = 480116
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem117)
        Me.RibbonPage8.Text = "Nota Fiscal"
        Me.RibbonPageGroup8.Text = "Notas Fiscais"
        Me.BarButtonItem118.Caption = "Autorizados a receber XML da NF-e"
        Me.BarButtonItem118.Tag = 450101
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem118)
        Me.BarButtonItem119.Caption = "Configurações do Arquivo INI"
        Me.BarButtonItem119.Tag = 450102
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem119)
        Me.BarButtonItem120.Caption = "Emissores de NFE"
        Me.BarButtonItem120.Tag = 450103
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem120)
        Me.BarButtonItem121.Caption = "Entradas de Troca Geral"
        Me.BarButtonItem121.Tag = 450104
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem121)
        Me.BarButtonItem122.Caption = "Localizar Chaves de Acesso Nfe por Produto"
        Me.BarButtonItem122.Tag = 450105
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem122)
        Me.BarButtonItem123.Caption = "NF-e Emitidas"
        Me.BarButtonItem123.Tag = 450415
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem123)
        Me.BarButtonItem124.Caption = "Repositório NFe - Antigo"
        Me.BarButtonItem124.Tag = 450107
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem124)
        Me.BarButtonItem125.Caption = "Transportadoras"
        Me.BarButtonItem125.Tag = 450108
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem125)
        Me.BarButtonItem222.Caption = "Painel de Notas Fiscais"
        Me.BarButtonItem222.Tag = 450109
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem222)
        Me.BarButtonItem223.Caption = "Repositório NFe"
        Me.BarButtonItem223.Tag = 450110
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem223)
        Me.BarButtonItem229.Caption = "Notas Pendentes de Emissão"
        Me.BarButtonItem229.Tag = 450111
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem229)
        Me.BarButtonItem317.Caption = "CFOP"
        Me.BarButtonItem317.Tag = 450112
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem317)
        Me.RibbonPage8.Groups.Add(Me.RibbonPageGroup14)
        Me.RibbonPageGroup14.Text = "SAT / SPED"
        Me.BarButtonItem126.Caption = "Extrair Arquivos de Lote XML (SAT)"
        Me.BarButtonItem126.Tag = 450201
        Me.RibbonPageGroup14.ItemLinks.Add(Me.BarButtonItem126)
        Me.BarButtonItem127.Caption = "Gerar Arquivos de Contingência de Cupons SAT"
        Me.BarButtonItem127.Tag = 450202
        Me.RibbonPageGroup14.ItemLinks.Add(Me.BarButtonItem127)
        Me.BarButtonItem128.Caption = "NFC-e Emitidas"
        Me.BarButtonItem128.Tag = 450203
        Me.RibbonPageGroup14.ItemLinks.Add(Me.BarButtonItem128)
        Me.BarButtonItem129.Caption = "SPED Fiscal"
        Me.BarButtonItem129.Tag = 450204
        Me.RibbonPageGroup14.ItemLinks.Add(Me.BarButtonItem129)
        Me.BarButtonItem130.Caption = "Sped Notas Emitidas"
        Me.BarButtonItem130.Tag = 450205
        Me.RibbonPageGroup14.ItemLinks.Add(Me.BarButtonItem130)
        Me.RibbonPage9.Text = "Marketplace"
        Me.RibbonPageGroup9.Text = "Marketplace"
        Me.BarButtonItem131.Caption = "Atualizar Estoque e Preços Marketplace"
        Me.BarButtonItem131.Tag = 570101
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem131)
        Me.BarButtonItem132.Caption = "Canais de Venda"
        Me.BarButtonItem132.Tag = 570102
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem132)
        Me.BarButtonItem133.Caption = "Comparação de Preços"
        Me.BarButtonItem133.Tag = 570103
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem133)
        Me.BarButtonItem134.Caption = "Comunicação de Produtos"
        Me.BarButtonItem134.Tag = 570104
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem134)
        Me.cmdContaCanal.Caption = "Contas nos Canais"
        Me.cmdContaCanal.Tag = 570105
        Me.RibbonPageGroup9.ItemLinks.Add(Me.cmdContaCanal)
        Me.BarButtonItem135.Caption = "Estoque Fulfillment"
        Me.BarButtonItem135.Tag = 570106
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem135)
        Me.BarButtonItem136.Caption = "Faixas de Frete - Pedidos Receba em Casa"
        Me.BarButtonItem136.Tag = 570107
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem136)
        Me.BarButtonItem137.Caption = "Grupos/MarketPlace"
        Me.BarButtonItem137.Tag = 570108
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem137)
        Me.BarButtonItem138.Caption = "Gêneros/MarketPlace"
        Me.BarButtonItem138.Tag = 570109
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem138)
        Me.BarButtonItem139.Caption = "Lista de Pedidos Enviados"
        Me.BarButtonItem139.Tag = 570110
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem139)
        Me.BarButtonItem140.Caption = "Listagem de Produtos"
        Me.BarButtonItem140.Tag = 570111
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem140)
        Me.BarButtonItem141.Caption = "Listagem Geral de SKU"
        Me.BarButtonItem141.Tag = 570112
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem141)
        Me.BarButtonItem142.Caption = "Movimentação de Pedidos por Status"
        Me.BarButtonItem142.Tag = 570113
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem142)
        Me.BarButtonItem143.Caption = "Notas Emitidas Markeplace"
        Me.BarButtonItem143.Tag = 570114
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem143)
        Me.BarButtonItem144.Caption = "Parametros Marketplace"
        Me.BarButtonItem144.Tag = 570115
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem144)
        Me.BarButtonItem145.Caption = "Parametros Picking"
        Me.BarButtonItem145.Tag = 570116
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem145)
        Me.BarButtonItem146.Caption = "Pedidos para Picking"
        Me.BarButtonItem146.Tag = 570117
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem146)
        Me.BarButtonItem147.Caption = "Posição de Pedidos por Status"
        Me.BarButtonItem147.Tag = 570118
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem147)
        Me.BarButtonItem148.Caption = "Preço por Canal"
        Me.BarButtonItem148.Tag = 570119
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem148)
        Me.BarButtonItem149.Caption = "Produtos Marketplace"
        Me.BarButtonItem149.Tag = 570120
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem149)
        Me.BarButtonItem150.Caption = "Regras de Comissões e Frete"
        Me.BarButtonItem150.Tag = 570121
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem150)
        Me.BarButtonItem151.Caption = "Resultado Detalhado"
        Me.BarButtonItem151.Tag = 570122
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem151)
        Me.BarButtonItem152.Caption = "Resultado por Canal"
        Me.BarButtonItem152.Tag = 570123
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem152)
        Me.BarButtonItem153.Caption = "Uso no Marketplace"
        Me.BarButtonItem153.Tag = 570124
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem153)
        Me.BarButtonItem154.Caption = "Vendas do Marketplace"
        Me.BarButtonItem154.Tag = 570125
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem154)
        Me.BarButtonItem224.Caption = "Pedidos Marketplace - Loja"
        Me.BarButtonItem224.Tag = 570126
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem224)
        Me.BarButtonItem235.Caption = "Retiradas Fulfillment"
        Me.BarButtonItem235.Tag = 570547
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem235)
        Me.BarButtonItem315.Caption = "Atribuir Regras de Comissão e Frete"
        Me.BarButtonItem315.Tag = 570127
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem315)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.ribAtributos)
        Me.RibbonPage9.Groups.Add(Me.grupoAvancado)
        Me.grupoAvancado.Text = "Avançado"
        Me.BarButtonItem155.Caption = "Atualização Geral de Estoque"
        Me.BarButtonItem155.Tag = 570201
        Me.grupoAvancado.ItemLinks.Add(Me.BarButtonItem155)
        Me.BarButtonItem156.Caption = "Comunicação"
        Me.BarButtonItem156.Tag = 570202
        Me.grupoAvancado.ItemLinks.Add(Me.BarButtonItem156)
        Me.BarButtonItem157.Caption = "Contas Full"
        Me.BarButtonItem157.Tag = 570203
        Me.grupoAvancado.ItemLinks.Add(Me.BarButtonItem157)
        Me.BarButtonItem158.Caption = "Tipos de Entrega para uso de Declaração de Conteúdo"
        Me.BarButtonItem158.Tag = 570204
        Me.grupoAvancado.ItemLinks.Add(Me.BarButtonItem158)
        Me.BarButtonItem159.Caption = "Transferências Fulfillment"
        Me.BarButtonItem159.Tag = 570205
        Me.grupoAvancado.ItemLinks.Add(Me.BarButtonItem159)
        Me.BarButtonItem316.Caption = "Configuração de Marketplace Avançado"
        Me.BarButtonItem316.Tag = 570206
        Me.grupoAvancado.ItemLinks.Add(Me.BarButtonItem316)
        Me.RibbonPage9.Groups.Add(Me.groupNapp)
        Me.groupNapp.Text = "Napp"
        Me.ribNapp.Caption = "Manutenção Napp"
        Me.ribNapp.Tag = 570301
        Me.groupNapp.ItemLinks.Add(Me.ribNapp)
        Me.RibbonPage10.Text = "Relatórios"
        Me.RibbonPageGroup10.Text = "Vendas"
        Me.BarButtonItem160.Caption = "Agrupado Loja"
        Me.BarButtonItem160.Tag = 490101
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem160)
        Me.BarButtonItem161.Caption = "Análise Gráfica de Vendas"
        Me.BarButtonItem161.Tag = 490102
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem161)
        Me.BarButtonItem162.Caption = "Comparativo Anual de Vendas por Loja"
        Me.BarButtonItem162.Tag = 490103
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem162)
        Me.BarButtonItem163.Caption = "Evolução de Vendas e Estoque Semestral"
        Me.BarButtonItem163.Tag = 490104
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem163)
        Me.BarButtonItem164.Caption = "Giro do Período"
        Me.BarButtonItem164.Tag = 490105
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem164)
        Me.BarButtonItem165.Caption = "Gráficos de Vendas/Estoque Gênero"
        Me.BarButtonItem165.Tag = 490106
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem165)
        Me.BarButtonItem166.Caption = "Gráficos de Vendas/Estoque Loja"
        Me.BarButtonItem166.Tag = 490107
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem166)
        Me.BarButtonItem167.Caption = "Gráficos de Vendas/Estoque Grupo"
        Me.BarButtonItem167.Tag = 490108
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem167)
        Me.BarButtonItem168.Caption = "Gráficos de Vendas/Estoque Marca e Categoria"
        Me.BarButtonItem168.Tag = 490109
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem168)
        Me.BarButtonItem169.Caption = "Horário de Pico"
        Me.BarButtonItem169.Tag = 490110
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem169)
        Me.BarButtonItem170.Caption = "Melhores Marcas"
        Me.BarButtonItem170.Tag = 490111
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem170)
        Me.BarButtonItem171.Caption = "Melhores Modelos"
        Me.BarButtonItem171.Tag = 490112
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem171)
        Me.BarButtonItem172.Caption = "Modelos"
        Me.BarButtonItem172.Tag = 490113
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem172)
        Me.BarButtonItem173.Caption = "Vendas Agrupado  por Grupo de Vendedor"
        Me.BarButtonItem173.Tag = 490114
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem173)
        Me.BarButtonItem174.Caption = "Vendas Detalhadas"
        Me.BarButtonItem174.Tag = 490115
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem174)
        Me.BarButtonItem175.Caption = "Vendas Diárias por Loja/Vendedor"
        Me.BarButtonItem175.Tag = 490116
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem175)
        Me.BarButtonItem176.Caption = "Vendas Modelo"
        Me.BarButtonItem176.Tag = 490117
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem176)
        Me.BarButtonItem177.Caption = "Vendas por Dia"
        Me.BarButtonItem177.Tag = 490118
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem177)
        Me.BarButtonItem178.Caption = "Vendas por Loja"
        Me.BarButtonItem178.Tag = 490119
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem178)
        Me.BarButtonItem179.Caption = "Últimas Vendas de uma Referência/Modelo"
        Me.BarButtonItem179.Tag = 490120
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem179)
        Me.BarButtonItem236.Caption = "Agrupado Vendedor"
        Me.BarButtonItem236.Tag = 490121
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem236)
        Me.RibbonPage10.Groups.Add(Me.RibbonPageGroup15)
        Me.RibbonPageGroup15.Text = "Estoque"
        Me.BarButtonItem180.Caption = "Estoque"
        Me.BarButtonItem180.Tag = 490201
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarButtonItem180)
        Me.BarButtonItem181.Caption = "Estoque Agrupado por Loja"
        Me.BarButtonItem181.Tag = 490202
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarButtonItem181)
        Me.BarButtonItem182.Caption = "Estoque Agrupado por Loja - Marca/Grupo"
        Me.BarButtonItem182.Tag = 490203
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarButtonItem182)
        Me.BarButtonItem183.Caption = "Estoque Detalhado - Loja/Marca/Tamanho"
        Me.BarButtonItem183.Tag = 490204
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarButtonItem183)
        Me.BarButtonItem184.Caption = "Estoque Detalhado Loja/Marca"
        Me.BarButtonItem184.Tag = 490205
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarButtonItem184)
        Me.BarButtonItem185.Caption = "Estoque e Movimentação"
        Me.BarButtonItem185.Tag = 490206
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarButtonItem185)
        Me.BarButtonItem186.Caption = "Estoque e Vendas - Sintético/Analítico - GRUPO"
        Me.BarButtonItem186.Tag = 490207
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarButtonItem186)
        Me.BarButtonItem187.Caption = "Estoque Passado Teórico"
        Me.BarButtonItem187.Tag = 490208
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarButtonItem187)
        Me.BarButtonItem188.Caption = "Estoque por Numeração"
        Me.BarButtonItem188.Tag = 490209
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarButtonItem188)
        Me.BarButtonItem225.Caption = "Estoque Agrupado por Loja - Marca/Gênero"
        Me.BarButtonItem225.Tag = 490210
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarButtonItem225)
        Me.BarButtonItem226.Caption = "Estoque Agrupado por Loja - Marca/Categoria"
        Me.BarButtonItem226.Tag = 490211
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarButtonItem226)
        Me.BarButtonItem237.Caption = "Estoque Passado Teórico - Modelo/Referência"
        Me.BarButtonItem237.Tag = 490212
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarButtonItem237)
        Me.BarButtonItem318.Caption = "Estoque Vendas"
        Me.BarButtonItem318.Tag = 490213
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarButtonItem318)
        Me.RibbonPage10.Groups.Add(Me.RibbonPageGroup16)
        Me.RibbonPageGroup16.Text = "Compras e Recebimentos"
        Me.BarButtonItem189.Caption = "Compras Detalhadas por Loja"
        Me.BarButtonItem189.Tag = 490301
        Me.RibbonPageGroup16.ItemLinks.Add(Me.BarButtonItem189)
        Me.BarButtonItem190.Caption = "Compras por Categoria"
        Me.BarButtonItem190.Tag = 490302
        Me.RibbonPageGroup16.ItemLinks.Add(Me.BarButtonItem190)
        Me.BarButtonItem191.Caption = "Compras x Cotas"
        Me.BarButtonItem191.Tag = 490303
        Me.RibbonPageGroup16.ItemLinks.Add(Me.BarButtonItem191)
        Me.BarButtonItem192.Caption = "Consulta Compras"
        Me.BarButtonItem192.Tag = 490304
        Me.RibbonPageGroup16.ItemLinks.Add(Me.BarButtonItem192)
        Me.BarButtonItem193.Caption = "Estoque/Vendas/Recebimento"
        Me.BarButtonItem193.Tag = 490305
        Me.RibbonPageGroup16.ItemLinks.Add(Me.BarButtonItem193)
        Me.BarButtonItem194.Caption = "Gráfico de Compras/Cotas"
        Me.BarButtonItem194.Tag = 490306
        Me.RibbonPageGroup16.ItemLinks.Add(Me.BarButtonItem194)
        Me.BarButtonItem195.Caption = "Posição de Pedidos Pendentes"
        Me.BarButtonItem195.Tag = 490307
        Me.RibbonPageGroup16.ItemLinks.Add(Me.BarButtonItem195)
        Me.BarButtonItem196.Caption = "Previsão de Recebimento Detalhado por Modelo"
        Me.BarButtonItem196.Tag = 490308
        Me.RibbonPageGroup16.ItemLinks.Add(Me.BarButtonItem196)
        Me.BarButtonItem197.Caption = "Recebimento Agrupado por Dia"
        Me.BarButtonItem197.Tag = 490309
        Me.RibbonPageGroup16.ItemLinks.Add(Me.BarButtonItem197)
        Me.BarButtonItem198.Caption = "Recebimento de Pedidos"
        Me.BarButtonItem198.Tag = 490310
        Me.RibbonPageGroup16.ItemLinks.Add(Me.BarButtonItem198)
        Me.BarButtonItem199.Caption = "Recebimento Detalhado por Modelo"
        Me.BarButtonItem199.Tag = 490311
        Me.RibbonPageGroup16.ItemLinks.Add(Me.BarButtonItem199)
        Me.BarButtonItem319.Caption = "Compras Detalhado"
        Me.BarButtonItem319.Tag = 490312
        Me.RibbonPageGroup16.ItemLinks.Add(Me.BarButtonItem319)
        Me.BarButtonItem320.Caption = "Recebimento Detalhado"
        Me.BarButtonItem320.Tag = 490313
        Me.RibbonPageGroup16.ItemLinks.Add(Me.BarButtonItem320)
        Me.RibbonPage11.Text = "Funcionários"
        Me.RibbonPageGroup11.Text = "Funcionários"
        Me.BarButtonItem200.Caption = "Aniversariantes"
        Me.BarButtonItem200.Tag = 500101
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarButtonItem200)
        Me.BarButtonItem201.Caption = "Cadastro de Funcionários"
        Me.BarButtonItem201.Tag = 500102
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarButtonItem201)
        Me.BarButtonItem202.Caption = "Cadastro de Funções"
        Me.BarButtonItem202.Tag = 500103
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarButtonItem202)
        Me.BarButtonItem203.Caption = "Cadastro de Horário de Trabalho"
        Me.BarButtonItem203.Tag = 500104
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarButtonItem203)
        Me.BarButtonItem204.Caption = "Listagem Geral de Funcionários"
        Me.BarButtonItem204.Tag = 500105
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarButtonItem204)
        Me.RibbonPage11.Groups.Add(Me.ribfolhaPagamento)
        Me.ribfolhaPagamento.Text = "Folha de Pagamento"
        Me.BarButtonItem205.Caption = "Consulta Hora Extra"
        Me.BarButtonItem205.Tag = 500201
        Me.ribfolhaPagamento.ItemLinks.Add(Me.BarButtonItem205)
        Me.BarButtonItem206.Caption = "Impressão de Recibos"
        Me.BarButtonItem206.Tag = 500202
        Me.ribfolhaPagamento.ItemLinks.Add(Me.BarButtonItem206)
        Me.BarButtonItem207.Caption = "Lançamento de Hora Extra"
        Me.BarButtonItem207.Tag = 500203
        Me.ribfolhaPagamento.ItemLinks.Add(Me.BarButtonItem207)
        Me.BarButtonItem208.Caption = "Liberar/Bloquear Recibos"
        Me.BarButtonItem208.Tag = 500204
        Me.ribfolhaPagamento.ItemLinks.Add(Me.BarButtonItem208)
        Me.BarButtonItem209.Caption = "Proventos e Descontos"
        Me.BarButtonItem209.Tag = 500205
        Me.ribfolhaPagamento.ItemLinks.Add(Me.BarButtonItem209)
        Me.BarButtonItem321.Caption = "Despesas com Funcionários"
        Me.BarButtonItem321.Tag = 500206
        Me.ribfolhaPagamento.ItemLinks.Add(Me.BarButtonItem321)
    End Sub

End Class
