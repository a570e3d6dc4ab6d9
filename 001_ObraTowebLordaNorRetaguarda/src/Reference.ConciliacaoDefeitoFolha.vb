' Each class below carries the outcome of one asynchronous operation to its completion handler and
' exposes it as a typed Result property. Code in the same assembly builds an instance from four
' things: an object array of return values, any exception, a cancellation flag and the caller's
' user state. Every Result getter first calls RaiseExceptionIfNecessary and only then casts
' element zero of the stored array, so a failed or cancelled operation surfaces as an exception
' rather than a value. The classes share no state with one another; each instance holds only the
' array reference it was given. Most results are DataTable, several are DataSet and one is
' Integer.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' dsCR_vendas_lojaTMCompletedEventArgs hands a DataTable to the completion handler. Inheriting
''' AsyncCompletedEventArgs supplies the Error, Cancelled and UserState properties, filled from the
''' constructor arguments passed to the base class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class dsCR_vendas_lojaTMCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the raw return values, of which only index 0 is ever read, so any further elements are
    ''' ignored. The array is shared by reference with whoever built it, so replacing an element
    ''' afterwards changes what Result returns.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Declared Friend, so only code in this assembly can create the object. A Nothing or empty
    ''' results array is accepted here and fails only later, inside Result, with
    ''' NullReferenceException or IndexOutOfRangeException.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' Throws before any cast is tried: TargetInvocationException wrapping Error when an
            ' exception was passed, otherwise InvalidOperationException when cancelled was True.
            ' Handlers should therefore test Error and Cancelled before reading Result.
            Me.RaiseExceptionIfNecessary
            ' A Nothing element yields Nothing, and an element of any other type raises
            ' InvalidCastException instead of being converted.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' frmConciliacao_carrega_detalhes_lojaCompletedEventArgs follows the same pattern, exposing
''' element zero of its stored array as a DataTable once the error and cancellation checks pass.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmConciliacao_carrega_detalhes_lojaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The base constructor runs before results is stored, but results is read only when Result is
    ''' called, so this order has no visible effect.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' When the call failed, reading Result rethrows here, so a handler that has not
            ' checked Error first needs a Try around the read.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' frmConciliacao_ApagarArquivoCompletedEventArgs returns a DataTable. The userState given to the
''' constructor comes back unchanged as UserState, which lets one handler tell overlapping calls
''' apart.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmConciliacao_ApagarArquivoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the array reference rather than copying its elements, so the DataTable inside is
        ' the very object the handler later receives.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' frmConciliacao_RetirarConciliacaoCompletedEventArgs carries a DataTable result under the same
''' check-then-cast rule.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmConciliacao_RetirarConciliacaoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Assigned once in the constructor and never reassigned, so the instance always reflects the
    ''' array it was built with.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' Error is checked before Cancelled. An instance built with both an exception and
            ' cancelled True therefore throws TargetInvocationException, not
            ' InvalidOperationException.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' frmConciliacaoBaixaAutomaticaCompararCompletedEventArgs yields a DataTable. DebuggerStepThrough
''' makes the debugger step over its members instead of into them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmConciliacaoBaixaAutomaticaCompararCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Passes exception, cancelled and userState straight to AsyncCompletedEventArgs; this class
    ''' keeps only results for itself.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' frmConciliacao_CodigosEstabelecimentosCompletedEventArgs wraps a DataTable result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmConciliacao_CodigosEstabelecimentosCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' Given results = {table, extra}, Result returns table, and extra cannot be reached
            ' through this class.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' frmCR_GraficoComparativo_FiltrarCompletedEventArgs differs from the classes above because Result
''' casts element zero to DataSet. Handing it a bare DataTable makes the getter throw
''' InvalidCastException, since a DataTable is not a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmCR_GraficoComparativo_FiltrarCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Here results(0) is expected to hold a DataSet, or Nothing.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing is cached, so every read of Result repeats the check and the cast. Reading
            ' it twice returns the same DataSet object both times.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' frmCR_VendasVendedor_VendasListaCompletedEventArgs returns a DataTable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmCR_VendasVendedor_VendasListaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' On a cancelled instance this line throws InvalidOperationException even when
            ' results(0) holds a valid DataTable, so the cancellation flag outranks the data.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' frmAgruparEnvios_SalvarCompletedEventArgs returns a DataTable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmAgruparEnvios_SalvarCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' The table is returned by reference, so edits one event handler makes to it are seen
            ' by any other handler that reads Result later.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' frmDefeitoFornecedorIncluir_EfetivarCompletedEventArgs returns a DataTable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmDefeitoFornecedorIncluir_EfetivarCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' userState may be Nothing; the base class stores it as is, and nothing here reads it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' frmDefeitoIncluir_EfetivarCompletedEventArgs returns a DataTable under the same rules.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmDefeitoIncluir_EfetivarCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' Because the cast follows RaiseExceptionIfNecessary, a wrongly typed element is
            ' reported only for a call that finished without error or cancellation.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' frmDefeitoDevolverLojaCompletedEventArgs returns a DataTable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmDefeitoDevolverLojaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' frmDefeitoFornecedorIncluir_EfetivarNovoCompletedEventArgs returns a DataTable. Its shape
''' matches frmDefeitoFornecedorIncluir_EfetivarCompletedEventArgs, but the two are distinct types
''' and cannot be cast to each other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmDefeitoFornecedorIncluir_EfetivarNovoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns Nothing when the producer placed Nothing at index 0, so callers that index
            ' into the table should test for Nothing first.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' frmDefeito_DesmembrarCompletedEventArgs returns a DataTable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmDefeito_DesmembrarCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only element zero matters; an array of length one is enough.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' dsDRE_carregar_iniciaisCompletedEventArgs returns a DataSet rather than a DataTable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class dsDRE_carregar_iniciaisCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' A DataSet holding several tables comes back whole; picking a table by index or name
            ' is left to the handler.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' dsDRE_carregar_valoresCompletedEventArgs also returns a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class dsDRE_carregar_valoresCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' InvalidCastException arises here if results(0) holds anything other than a DataSet
            ' or Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' dsDRE_configurarCompletedEventArgs returns a DataTable, unlike the two DataSet classes just
''' before it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class dsDRE_configurarCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' frmDigitalFuncionario_CodigoTipoFotoCompletedEventArgs is the only class here whose Result is a
''' value type, Integer, so it can never hand back Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmDigitalFuncionario_CodigoTipoFotoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Declared Integer, so the getter converts the element instead of checking its type.
    ''' </summary>
    Public ReadOnly Property Result() As Integer
        Get
            ' Error and cancellation are still checked first, so a failed call throws instead of
            ' returning a default number.
            Me.RaiseExceptionIfNecessary
            ' With Option Strict Off, CType from Object to Integer converts rather than just
            ' unboxing. A boxed 7 gives 7, Nothing gives 0, the string "12" gives 12, and a Double
            ' rounds half to even, so 2.5 gives 2 and 3.5 gives 4. Values outside the Integer
            ' range throw OverflowException, and non-numeric strings throw InvalidCastException.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' frmDigital_ManutencaoFotos_FTPCompletedEventArgs returns a DataTable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmDigital_ManutencaoFotos_FTPCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns whatever table object the producer stored, with no copy made.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' frmPagamenosLojaEditarCompletedEventArgs returns a DataTable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmPagamenosLojaEditarCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' A non-Nothing exception marks the operation as failed for the base class, whatever results
    ''' holds.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' frmConciliacaoEditarCompletedEventArgs returns a DataTable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmConciliacaoEditarCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' Every Result getter in these classes starts with this call, so no typed value
            ' escapes a failed or cancelled operation.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' frmConciliacaoBaixaEstornaParcelaCompletedEventArgs returns a DataTable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmConciliacaoBaixaEstornaParcelaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' frmConciliacaoBaixaEstornaParcelaNovoCompletedEventArgs returns a DataTable. It has the same
''' members as frmConciliacaoBaixaEstornaParcelaCompletedEventArgs, but handlers typed for one
''' cannot accept the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmConciliacaoBaixaEstornaParcelaNovoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' Cast only, no conversion: a DataView or a DataSet placed at index 0 would throw
            ' here.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' frmFuncFeriadoIncluirCompletedEventArgs returns a DataTable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmFuncFeriadoIncluirCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The field is Private, so handlers see its contents only through Result.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' frmFuncFeriadoLojaCompletedEventArgs returns a DataTable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmFuncFeriadoLojaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' frmFuncLancaHoraExtraCompletedEventArgs returns a DataTable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmFuncLancaHoraExtraCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing at index 0 passes the cast unchanged and reaches the handler as Nothing.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' frmFuncHoraExtraManutencaoCompletedEventArgs returns a DataTable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmFuncHoraExtraManutencaoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' frmFolhaFechamentoVendasCompletedEventArgs returns a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmFolhaFechamentoVendasCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' A DataTable at index 0 would throw InvalidCastException here even though the sibling
            ' classes accept one.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' frmFuncLancamentoVerbaAutomaticaCompletedEventArgs returns a DataTable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmFuncLancamentoVerbaAutomaticaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' frmFuncLojaCompletedEventArgs returns a DataTable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmFuncLojaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' frmFolhaConsultaHoraExtraCompletedEventArgs returns a DataTable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmFolhaConsultaHoraExtraCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' frmFolhaLancamentoValeCompletedEventArgs returns a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmFolhaLancamentoValeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' The handler receives the stored DataSet itself, so tables it adds or removes also
            ' change what later readers of Result see.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' frmFolhaLancamentosReciboCompletedEventArgs returns a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmFolhaLancamentosReciboCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' frmFolhaLancamento13CompletedEventArgs returns a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmFolhaLancamento13CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' frmFolhaLancamentoDiferenca13CompletedEventArgs returns a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmFolhaLancamentoDiferenca13CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Reading Result on a cancelled instance throws InvalidOperationException even when no
            ' exception was passed.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' frmFolhaCarregaVerbasReciboCompletedEventArgs returns a DataTable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmFolhaCarregaVerbasReciboCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' frmFolhaCarregaImpressaoReciboCompletedEventArgs returns a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmFolhaCarregaImpressaoReciboCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' frmFolhaLiberaBloqueiaImpressaoCompletedEventArgs returns a DataTable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmFolhaLiberaBloqueiaImpressaoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' frmFolhaCarregarListagemBancoCompletedEventArgs returns a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmFolhaCarregarListagemBancoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' frmFolhaLiberarRecibosLojaCompletedEventArgs returns a DataTable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmFolhaLiberarRecibosLojaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' As with its siblings, the cast runs only after the error and cancellation checks
            ' have passed.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' frmFolhaCarregaReciboImpressaoLojaCompletedEventArgs returns a DataSet and follows the same
''' check-then-cast order as every class above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmFolhaCarregaReciboImpressaoLojaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' If results has no element at index 0, an IndexOutOfRangeException is raised here,
            ' after the error checks have already passed.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class
