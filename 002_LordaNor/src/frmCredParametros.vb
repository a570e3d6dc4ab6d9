<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmCredParametros
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The class is marked DesignerGenerated, so the Windows Forms designer owns these declarations
    ''' and may rewrite them when the form is edited in the designer. Hand changes here can be lost.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents makes Visual Basic wrap each of these fields in a property. Assigning a different
    ''' control instance detaches any Handles-clause handlers from the old control and attaches them
    ''' to the new one. Setting a field to Nothing leaves those handlers with no event source.
    ''' </summary>
    Friend WithEvents GroupControl32 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' A RadioGroup reports the chosen item through EditValue, which holds the value stored on that
    ''' item rather than its position. Code that reads it must therefore compare against item
    ''' values, not indexes.
    ''' </summary>
    Friend WithEvents RadioGroup10 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl33 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents RadioGroup11 As DevExpress.XtraEditors.RadioGroup
    ''' <summary>
    ''' PanelControl and GroupControl are containers, and GroupControl adds a caption bar. A child's
    ''' Location is measured from its parent, so moving a control to another container in code
    ''' changes where its coordinates start.
    ''' </summary>
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl35 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl36 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl37 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents RadioGroup12 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents RadioGroup14 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents RadioGroup13 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl31 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents RadioGroup15 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl29 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl40 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents RadioGroup18 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl34 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents RadioGroup8 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl38 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents RadioGroup16 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl39 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents RadioGroup17 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl26 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl41 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents RadioGroup19 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl42 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' SpinEdit holds a number that the user can step with its buttons or type in. The allowed
    ''' range and step size are set on its Properties object, not on the field itself.
    ''' </summary>
    Friend WithEvents SpinEdit8 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents GroupControl43 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl46 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl45 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' Friend access lets any code in the same assembly read or replace this control, not only the
    ''' form itself.
    ''' </summary>
    Friend WithEvents optValidarCelular As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents SpinEdit9 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents GroupControl44 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optConsisteCampos As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl47 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl48 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl51 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' CalcEdit edits a number and offers a drop-down calculator for entering it. The result is
    ''' read through EditValue or Value.
    ''' </summary>
    Friend WithEvents CalcEdit5 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents RadioGroup20 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl49 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl50 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SpinEdit10 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents RadioGroup21 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl52 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl55 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SpinEdit11 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents GroupControl53 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl7 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl58 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents RadioGroup25 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents PanelControl8 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl54 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' Field declaration order has no effect at run time. Parent containers and stacking order come
    ''' from the order in which controls are added to their Controls collections.
    ''' </summary>
    Friend WithEvents RadioGroup22 As DevExpress.XtraEditors.RadioGroup
End Class
