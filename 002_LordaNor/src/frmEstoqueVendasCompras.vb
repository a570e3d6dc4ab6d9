' Shows stock, sales and purchase figures for one model over three date ranges, using the model
' held in stModelo and the ranges and store held in stPegaData. On load it restores the saved grid
' layout, shows the model and brand in the labels, then fills a DataSet and binds its four named
' tables to the grid's binding sources. The data comes from a direct call when the access type is
' "D", otherwise from the SOAP service client, with the same nine arguments either way. If loading
' fails the form disposes itself. The nav links open the photo viewer, print the grid or close the
' form, and the buttons save or delete the grid layout.
Imports DevExpress.Utils
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraEditors
Imports System.ServiceModel
Imports DevExpress.XtraGrid.Columns

Imports DevExpress.Data
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraEditors.Popup
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid

Public Class frmEstoqueVendasCompras

    Public ds As DataSet = New DataSet

    Private Sub frmEstoqueVendasCompras_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call carregar_layout_grid(GridView1, Me.Name)
        LabelControl1.Text = stModelo.descr_modelo
        LabelControl2.Text = stModelo.descr_marca
        ' The groups are expanded only after the data is bound; on failure the form is disposed
        ' during Load, so it closes before it is shown.
        If carrega_dataset() = False Then
            Me.Dispose()
        Else
            GridView1.ExpandAllGroups()
        End If
    End Sub

    ''' <summary>
    ''' Returns True only once the tables are bound. It returns False when the result has no tables
    ''' or any exception occurs, after the error has been shown.
    ''' </summary>
    Function carrega_dataset() As Boolean

        Dim w_inicio1 As Date = stPegaData.inicio
        Dim w_final1 As Date = stPegaData.final
        Dim w_inicio2 As Date = stPegaData.inicio2
        Dim w_final2 As Date = stPegaData.final2
        Dim w_inicio3 As Date = stPegaData.inicio3
        Dim w_final3 As Date = stPegaData.final3

        Try
            ' The waiting indicator is closed on the normal path and again in the Catch, so an
            ' exception from the query does not leave it open.
            Call exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ds = consultar_estoque_vendas_compras(wn_wregcliente, stModelo.cod_modelo, w_inicio1, w_final1, w_inicio2, w_final2, w_inicio3, w_final3, stPegaData.codloja)
            Else
                Dim svc As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client returned by criar_obj_web(0) replaces the one just constructed, and
                ' that is the instance queried.
                svc = criar_obj_web(0)
                ds = svc.consultar_estoque_vendas_compras(wn_wregcliente, stModelo.cod_modelo, w_inicio1, w_final1, w_inicio2, w_final2, w_inicio3, w_final3, stPegaData.codloja)
            End If
            Call fechar_aguardando()

            ' An empty DataSet is treated as a server failure and nothing is bound.
            If ds.Tables.Count = 0 Then
                Call erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Each binding source looks up a table by name, so these names must match the tables
            ' the query returns.
            EstoquevendascomprasBindingSource.DataSource = ds.Tables("estoque")
            LojaBindingSource.DataSource = ds.Tables("lojas")
            ModelocorBindingSource.DataSource = ds.Tables("cores")
            TamanhoBindingSource.DataSource = ds.Tables("tamanhos")
        Catch ex As Exception
            Call fechar_aguardando()
            Call erro_comum(ex.Message)
            Return False
        End Try
        Return True
    End Function


    Private Sub navFoto_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navFoto.LinkClicked
        If verifica_nomes_pastas_digitais() = False Then
            Call erro_comum("Não foi possível verificar a configuração da Pasta Digital")
            Return
        End If

        ' An empty photo folder means the digital folder is not set up, so the user is told where
        ' to set it instead of opening the viewer.
        If stDigital.pasta_fotos = "" Then
            Call mensagem("Atenção!", "Para utilizar o arquivo digital de fotos, faça a configuração da PASTA DIGITAL no grupo MANUTENÇÃO.")
        Else
            stDigital.so_exibir = True
            frmDigitalFotos.Dispose()
            frmDigitalFotos.ShowDialog()
        End If
    End Sub

    Private Sub navImprimirA4_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navImprimirA4.LinkClicked
        ' The print title is built from the brand label, then the model label, each trimmed.
        Call botao_imprimir(GridControl1, GridView1, "Estoque/Vendas/Compras: " & Trim(LabelControl2.Text) & " " & Trim(LabelControl1.Text), False)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' The layout is stored under the form's name, which is the same key Load reads.
        Call salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        Call excluir_layout_grid(Me.Name, True)
    End Sub


End Class
