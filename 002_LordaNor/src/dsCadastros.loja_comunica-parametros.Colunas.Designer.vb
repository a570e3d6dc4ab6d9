Option Strict Off
Option Explicit On

Partial Public Class dsCadastros
    Inherits Global.System.Data.DataSet

    Partial Public Class loja_comunicaDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "loja_comunica"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Public ReadOnly Property codigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigo
            End Get
        End Property

        Public ReadOnly Property comunicaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomunica
            End Get
        End Property

        Public ReadOnly Property datahojeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndatahoje
            End Get
        End Property

        Public ReadOnly Property dtcomunicaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtcomunica
            End Get
        End Property

        Public ReadOnly Property dtvendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtvenda
            End Get
        End Property

        Public ReadOnly Property fantasiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfantasia
            End Get
        End Property

        Public Event loja_comunicaRowChanged As loja_comunicaRowChangeEventHandler

        Public Event loja_comunicaRowChanging As loja_comunicaRowChangeEventHandler

        Public Event loja_comunicaRowDeleted As loja_comunicaRowChangeEventHandler

        Public Event loja_comunicaRowDeleting As loja_comunicaRowChangeEventHandler

        Public ReadOnly Property versaolojaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnversaoloja
            End Get
        End Property

        Public ReadOnly Property versaolojaparametosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnversaolojaparametos
            End Get
        End Property

    End Class

    Partial Public Class parametrosDataTable
        Private Sub InitClass()
            Me.columncodigo = New Global.System.Data.DataColumn("codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo)
            Me.columnlink_atualizacao = New Global.System.Data.DataColumn("link_atualizacao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlink_atualizacao)
            Me.columnnomeetiqueta = New Global.System.Data.DataColumn("nomeetiqueta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnomeetiqueta)
            Me.columnnomerede = New Global.System.Data.DataColumn("nomerede", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnomerede)
            Me.columnsistema_anterior = New Global.System.Data.DataColumn("sistema_anterior", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsistema_anterior)
            Me.columntcompramaximo = New Global.System.Data.DataColumn("tcompramaximo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntcompramaximo)
            Me.columntcompraminimo = New Global.System.Data.DataColumn("tcompraminimo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntcompraminimo)
            Me.columnversaoloja = New Global.System.Data.DataColumn("versaoloja", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnversaoloja)
            Me.columnversaoservidor = New Global.System.Data.DataColumn("versaoservidor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnversaoservidor)
        End Sub

        Friend Sub InitVars()
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columnlink_atualizacao = MyBase.Columns("link_atualizacao")
            Me.columnnomeetiqueta = MyBase.Columns("nomeetiqueta")
            Me.columnnomerede = MyBase.Columns("nomerede")
            Me.columnsistema_anterior = MyBase.Columns("sistema_anterior")
            Me.columntcompramaximo = MyBase.Columns("tcompramaximo")
            Me.columntcompraminimo = MyBase.Columns("tcompraminimo")
            Me.columnversaoloja = MyBase.Columns("versaoloja")
            Me.columnversaoservidor = MyBase.Columns("versaoservidor")
        End Sub

    End Class

End Class
