Option Strict Off
Option Explicit On

Partial Public Class dsCrediarioConsulta
    Inherits Global.System.Data.DataSet

    Partial Public Class consulta_contratosDataTable
        Private Sub InitClass()
            Me.columncod_lojacadastro = New Global.System.Data.DataColumn("cod_lojacadastro", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_lojacadastro)
            Me.columncod_statuscrediario = New Global.System.Data.DataColumn("cod_statuscrediario", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_statuscrediario)
            Me.columncodcli = New Global.System.Data.DataColumn("codcli", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodcli)
            Me.columncodloja = New Global.System.Data.DataColumn("codloja", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodloja)
            Me.columncodplano = New Global.System.Data.DataColumn("codplano", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodplano)
            Me.columncpf = New Global.System.Data.DataColumn("cpf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncpf)
            Me.columndataultimocontato = New Global.System.Data.DataColumn("dataultimocontato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndataultimocontato)
            Me.columndtemissao = New Global.System.Data.DataColumn("dtemissao", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtemissao)
            Me.columnfonecelular = New Global.System.Data.DataColumn("fonecelular", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfonecelular)
            Me.columnfonecom = New Global.System.Data.DataColumn("fonecom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfonecom)
            Me.columnfoneres = New Global.System.Data.DataColumn("foneres", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfoneres)
            Me.columnhremissao = New Global.System.Data.DataColumn("hremissao", GetType(Global.System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhremissao)
            Me.columnncontrato = New Global.System.Data.DataColumn("ncontrato", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnncontrato)
            Me.columnnegativado = New Global.System.Data.DataColumn("negativado", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnegativado)
            Me.columnnome = New Global.System.Data.DataColumn("nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnome)
            Me.columnnome_usuario = New Global.System.Data.DataColumn("nome_usuario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnome_usuario)
            Me.columnqtdparcelas = New Global.System.Data.DataColumn("qtdparcelas", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqtdparcelas)
            Me.columnstatuscontrato = New Global.System.Data.DataColumn("statuscontrato", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatuscontrato)
            Me.columntipoacordo = New Global.System.Data.DataColumn("tipoacordo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipoacordo)
            Me.columnvlcompra = New Global.System.Data.DataColumn("vlcompra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlcompra)
            Me.columnvlentrada = New Global.System.Data.DataColumn("vlentrada", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlentrada)
            Me.columnvltotal = New Global.System.Data.DataColumn("vltotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvltotal)
        End Sub

        Friend Sub InitVars()
            Me.columncod_lojacadastro = MyBase.Columns("cod_lojacadastro")
            Me.columncod_statuscrediario = MyBase.Columns("cod_statuscrediario")
            Me.columncodcli = MyBase.Columns("codcli")
            Me.columncodloja = MyBase.Columns("codloja")
            Me.columncodplano = MyBase.Columns("codplano")
            Me.columncpf = MyBase.Columns("cpf")
            Me.columndataultimocontato = MyBase.Columns("dataultimocontato")
            Me.columndtemissao = MyBase.Columns("dtemissao")
            Me.columnfonecelular = MyBase.Columns("fonecelular")
            Me.columnfonecom = MyBase.Columns("fonecom")
            Me.columnfoneres = MyBase.Columns("foneres")
            Me.columnhremissao = MyBase.Columns("hremissao")
            Me.columnncontrato = MyBase.Columns("ncontrato")
            Me.columnnegativado = MyBase.Columns("negativado")
            Me.columnnome = MyBase.Columns("nome")
            Me.columnnome_usuario = MyBase.Columns("nome_usuario")
            Me.columnqtdparcelas = MyBase.Columns("qtdparcelas")
            Me.columnstatuscontrato = MyBase.Columns("statuscontrato")
            Me.columntipoacordo = MyBase.Columns("tipoacordo")
            Me.columnvlcompra = MyBase.Columns("vlcompra")
            Me.columnvlentrada = MyBase.Columns("vlentrada")
            Me.columnvltotal = MyBase.Columns("vltotal")
        End Sub

    End Class

    Partial Public Class consulta_parcelasDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "consulta_parcelas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

    End Class

End Class
