Option Strict Off
Option Explicit On

Partial Public Class dsImpressao
    Inherits Global.System.Data.DataSet

    Partial Public Class relatorio_faltasDataTable
        Private columnaux2 As Global.System.Data.DataColumn

        Private columncategoria As Global.System.Data.DataColumn

        Private columncor_aux As Global.System.Data.DataColumn

        Private columndescricao As Global.System.Data.DataColumn

        Private columne1 As Global.System.Data.DataColumn

        Private columne10 As Global.System.Data.DataColumn

        Private columne11 As Global.System.Data.DataColumn

        Private columne12 As Global.System.Data.DataColumn

        Private columne13 As Global.System.Data.DataColumn

        Private columne14 As Global.System.Data.DataColumn

        Private columne15 As Global.System.Data.DataColumn

        Private columne16 As Global.System.Data.DataColumn

        Private columne17 As Global.System.Data.DataColumn

        Private columne18 As Global.System.Data.DataColumn

        Private columne19 As Global.System.Data.DataColumn

        Private columne2 As Global.System.Data.DataColumn

        Private columne20 As Global.System.Data.DataColumn

        Private columne21 As Global.System.Data.DataColumn

        Private columne22 As Global.System.Data.DataColumn

        Private columne23 As Global.System.Data.DataColumn

        Private columne24 As Global.System.Data.DataColumn

        Private columne25 As Global.System.Data.DataColumn

        Private columne26 As Global.System.Data.DataColumn

        Private columne3 As Global.System.Data.DataColumn

        Private columne4 As Global.System.Data.DataColumn

        Private columne5 As Global.System.Data.DataColumn

        Private columne6 As Global.System.Data.DataColumn

        Private columne7 As Global.System.Data.DataColumn

        Private columne8 As Global.System.Data.DataColumn

        Private columne9 As Global.System.Data.DataColumn

        Private columngenero As Global.System.Data.DataColumn

        Private columnmarca As Global.System.Data.DataColumn

        Private columnt1 As Global.System.Data.DataColumn

        Private columnt10 As Global.System.Data.DataColumn

        Private columnt11 As Global.System.Data.DataColumn

        Private columnt12 As Global.System.Data.DataColumn

        Private columnt13 As Global.System.Data.DataColumn

        Private columnt14 As Global.System.Data.DataColumn

        Private columnt15 As Global.System.Data.DataColumn

        Private columnt16 As Global.System.Data.DataColumn

        Private columnt17 As Global.System.Data.DataColumn

        Private columnt18 As Global.System.Data.DataColumn

        Private columnt19 As Global.System.Data.DataColumn

        Private columnt2 As Global.System.Data.DataColumn

        Private columnt20 As Global.System.Data.DataColumn

        Private columnt21 As Global.System.Data.DataColumn

        Private columnt22 As Global.System.Data.DataColumn

        Private columnt23 As Global.System.Data.DataColumn

        Private columnt24 As Global.System.Data.DataColumn

        Private columnt25 As Global.System.Data.DataColumn

        Private columnt26 As Global.System.Data.DataColumn

        Private columnt3 As Global.System.Data.DataColumn

        Private columnt4 As Global.System.Data.DataColumn

        Private columnt5 As Global.System.Data.DataColumn

        Private columnt6 As Global.System.Data.DataColumn

        Private columnt7 As Global.System.Data.DataColumn

        Private columnt8 As Global.System.Data.DataColumn

        Private columnt9 As Global.System.Data.DataColumn

        Private columntotal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "relatorio_faltas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Public ReadOnly Property e10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columne10
            End Get
        End Property

        Public ReadOnly Property e11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columne11
            End Get
        End Property

        Public ReadOnly Property e12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columne12
            End Get
        End Property

        Public ReadOnly Property e13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columne13
            End Get
        End Property

        Public ReadOnly Property e14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columne14
            End Get
        End Property

        Public ReadOnly Property e15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columne15
            End Get
        End Property

        Public ReadOnly Property e16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columne16
            End Get
        End Property

        Public ReadOnly Property e17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columne17
            End Get
        End Property

        Public ReadOnly Property e18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columne18
            End Get
        End Property

        Public ReadOnly Property e19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columne19
            End Get
        End Property

        Public ReadOnly Property e1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columne1
            End Get
        End Property

        Public ReadOnly Property e20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columne20
            End Get
        End Property

        Public ReadOnly Property e21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columne21
            End Get
        End Property

        Public ReadOnly Property e22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columne22
            End Get
        End Property

        Public ReadOnly Property e23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columne23
            End Get
        End Property

        Public ReadOnly Property e24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columne24
            End Get
        End Property

        Public ReadOnly Property e2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columne2
            End Get
        End Property

        Public ReadOnly Property e3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columne3
            End Get
        End Property

        Public ReadOnly Property e4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columne4
            End Get
        End Property

        Public ReadOnly Property e5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columne5
            End Get
        End Property

        Public ReadOnly Property e6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columne6
            End Get
        End Property

        Public ReadOnly Property e7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columne7
            End Get
        End Property

        Public ReadOnly Property e8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columne8
            End Get
        End Property

        Public ReadOnly Property e9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columne9
            End Get
        End Property

        Public Event relatorio_faltasRowChanged As relatorio_faltasRowChangeEventHandler

        Public Event relatorio_faltasRowChanging As relatorio_faltasRowChangeEventHandler

        Public Event relatorio_faltasRowDeleted As relatorio_faltasRowChangeEventHandler

        Public Event relatorio_faltasRowDeleting As relatorio_faltasRowChangeEventHandler

        Public ReadOnly Property t12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnt12
            End Get
        End Property

        Public ReadOnly Property t13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnt13
            End Get
        End Property

        Public ReadOnly Property t14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnt14
            End Get
        End Property

        Public ReadOnly Property t15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnt15
            End Get
        End Property

        Public ReadOnly Property t16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnt16
            End Get
        End Property

        Public ReadOnly Property t17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnt17
            End Get
        End Property

        Public ReadOnly Property t18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnt18
            End Get
        End Property

        Public ReadOnly Property t19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnt19
            End Get
        End Property

        Public ReadOnly Property t20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnt20
            End Get
        End Property

        Public ReadOnly Property t21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnt21
            End Get
        End Property

        Public ReadOnly Property t22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnt22
            End Get
        End Property

        Public ReadOnly Property t23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnt23
            End Get
        End Property

        Public ReadOnly Property t24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnt24
            End Get
        End Property

        Public ReadOnly Property t25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnt25
            End Get
        End Property

        Public ReadOnly Property t26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnt26
            End Get
        End Property

    End Class

    Partial Public Class relatorio_faltasRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerelatorio_faltas = CType(Me.Table, relatorio_faltasDataTable)
        End Sub

    End Class

End Class
