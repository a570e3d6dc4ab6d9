' Designer-generated partial declaration of a DevExpress form that holds a ribbon control and its
' bar button items as WithEvents fields, so that Handles clauses can attach handlers to their
' events.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmDefeitos
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido pelo Windows Form Designer

    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem16 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Friend access lets any code in the same assembly reach these buttons directly.
    ''' </summary>
    Friend WithEvents cmdCancelarPedido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdExcluirPedido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdReceber As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdStatusRecebido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAbrirPedido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl

End Class
