Partial Class frmCredParametros
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCredParametros))
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions2 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions3 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject9 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject10 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject11 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject12 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions4 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject13 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject14 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject15 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject16 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions5 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject17 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject18 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject19 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject20 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions6 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject21 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject22 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject23 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject24 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions7 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject25 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject26 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject27 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject28 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions8 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject29 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject30 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject31 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject32 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions9 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject33 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject34 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject35 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject36 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions10 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject37 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject38 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject39 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject40 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions11 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject41 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject42 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject43 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject44 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions12 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject45 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject46 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject47 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject48 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions13 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject49 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject50 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject51 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject52 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions14 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject53 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject54 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject55 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject56 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions15 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject57 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject58 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject59 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject60 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions16 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject61 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject62 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject63 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject64 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions17 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject65 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject66 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject67 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject68 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions18 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject69 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject70 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject71 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject72 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim ButtonImageOptions1 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim ButtonImageOptions2 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim EditorButtonImageOptions19 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject73 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject74 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject75 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject76 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions20 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject77 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject78 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject79 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject80 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions21 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject81 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject82 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject83 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject84 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions22 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject85 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject86 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject87 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject88 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup2 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navSalvar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.GroupControl15 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl41 = New DevExpress.XtraEditors.GroupControl()
        Me.RadioGroup19 = New DevExpress.XtraEditors.RadioGroup()
        Me.CredparametrosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCrediario = New LordaNor.dsCrediario()
        Me.GroupControl17 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl28 = New DevExpress.XtraEditors.GroupControl()
        Me.SpinEdit7 = New DevExpress.XtraEditors.SpinEdit()
        Me.RadioGroup7 = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl12 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl25 = New DevExpress.XtraEditors.GroupControl()
        Me.CalcEdit11 = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl13 = New DevExpress.XtraEditors.GroupControl()
        Me.CalcEdit10 = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl23 = New DevExpress.XtraEditors.GroupControl()
        Me.CalcEdit9 = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl24 = New DevExpress.XtraEditors.GroupControl()
        Me.CalcEdit8 = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl16 = New DevExpress.XtraEditors.GroupControl()
        Me.SpinEdit6 = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl18 = New DevExpress.XtraEditors.GroupControl()
        Me.CalcEdit4 = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl11 = New DevExpress.XtraEditors.GroupControl()
        Me.fraLimiteFixo2 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl22 = New DevExpress.XtraEditors.GroupControl()
        Me.CalcEdit7 = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl20 = New DevExpress.XtraEditors.GroupControl()
        Me.CalcEdit3 = New DevExpress.XtraEditors.CalcEdit()
        Me.fraLimiteFixo1 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl21 = New DevExpress.XtraEditors.GroupControl()
        Me.CalcEdit6 = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl19 = New DevExpress.XtraEditors.GroupControl()
        Me.CalcEdit2 = New DevExpress.XtraEditors.CalcEdit()
        Me.PanelControl8 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl54 = New DevExpress.XtraEditors.GroupControl()
        Me.RadioGroup22 = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl14 = New DevExpress.XtraEditors.GroupControl()
        Me.SpinEdit5 = New DevExpress.XtraEditors.SpinEdit()
        Me.RadioGroup6 = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl31 = New DevExpress.XtraEditors.GroupControl()
        Me.RadioGroup15 = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl()
        Me.SpinEdit4 = New DevExpress.XtraEditors.SpinEdit()
        Me.RadioGroup5 = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.SpinEdit3 = New DevExpress.XtraEditors.SpinEdit()
        Me.RadioGroup4 = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.SpinEdit2 = New DevExpress.XtraEditors.SpinEdit()
        Me.RadioGroup3 = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.CalcEdit1 = New DevExpress.XtraEditors.CalcEdit()
        Me.RadioGroup2 = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.SpinEdit1 = New DevExpress.XtraEditors.SpinEdit()
        Me.RadioGroup1 = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl27 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl42 = New DevExpress.XtraEditors.GroupControl()
        Me.SpinEdit8 = New DevExpress.XtraEditors.SpinEdit()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl43 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl44 = New DevExpress.XtraEditors.GroupControl()
        Me.optConsisteCampos = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl46 = New DevExpress.XtraEditors.GroupControl()
        Me.SpinEdit9 = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl45 = New DevExpress.XtraEditors.GroupControl()
        Me.optValidarCelular = New DevExpress.XtraEditors.RadioGroup()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl52 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl55 = New DevExpress.XtraEditors.GroupControl()
        Me.SpinEdit11 = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl47 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl48 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl51 = New DevExpress.XtraEditors.GroupControl()
        Me.CalcEdit5 = New DevExpress.XtraEditors.CalcEdit()
        Me.RadioGroup20 = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl49 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl50 = New DevExpress.XtraEditors.GroupControl()
        Me.SpinEdit10 = New DevExpress.XtraEditors.SpinEdit()
        Me.RadioGroup21 = New DevExpress.XtraEditors.RadioGroup()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl53 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl58 = New DevExpress.XtraEditors.GroupControl()
        Me.RadioGroup25 = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl29 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl40 = New DevExpress.XtraEditors.GroupControl()
        Me.RadioGroup18 = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl34 = New DevExpress.XtraEditors.GroupControl()
        Me.RadioGroup8 = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl38 = New DevExpress.XtraEditors.GroupControl()
        Me.RadioGroup16 = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl39 = New DevExpress.XtraEditors.GroupControl()
        Me.RadioGroup17 = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl26 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl33 = New DevExpress.XtraEditors.GroupControl()
        Me.RadioGroup11 = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl32 = New DevExpress.XtraEditors.GroupControl()
        Me.RadioGroup10 = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl30 = New DevExpress.XtraEditors.GroupControl()
        Me.RadioGroup9 = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl35 = New DevExpress.XtraEditors.GroupControl()
        Me.RadioGroup14 = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl36 = New DevExpress.XtraEditors.GroupControl()
        Me.RadioGroup13 = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl37 = New DevExpress.XtraEditors.GroupControl()
        Me.RadioGroup12 = New DevExpress.XtraEditors.RadioGroup()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl15.SuspendLayout()
        CType(Me.GroupControl41, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl41.SuspendLayout()
        CType(Me.RadioGroup19.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CredparametrosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCrediario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl17.SuspendLayout()
        CType(Me.GroupControl28, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl28.SuspendLayout()
        CType(Me.SpinEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioGroup7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl12.SuspendLayout()
        CType(Me.GroupControl25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl25.SuspendLayout()
        CType(Me.CalcEdit11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl13.SuspendLayout()
        CType(Me.CalcEdit10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl23.SuspendLayout()
        CType(Me.CalcEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl24.SuspendLayout()
        CType(Me.CalcEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl16.SuspendLayout()
        CType(Me.SpinEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl18.SuspendLayout()
        CType(Me.CalcEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl11.SuspendLayout()
        CType(Me.fraLimiteFixo2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraLimiteFixo2.SuspendLayout()
        CType(Me.GroupControl22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl22.SuspendLayout()
        CType(Me.CalcEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl20.SuspendLayout()
        CType(Me.CalcEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraLimiteFixo1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraLimiteFixo1.SuspendLayout()
        CType(Me.GroupControl21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl21.SuspendLayout()
        CType(Me.CalcEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl19.SuspendLayout()
        CType(Me.CalcEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl8.SuspendLayout()
        CType(Me.GroupControl54, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl54.SuspendLayout()
        CType(Me.RadioGroup22.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl14.SuspendLayout()
        CType(Me.SpinEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioGroup6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.GroupControl31, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl31.SuspendLayout()
        CType(Me.RadioGroup15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl10.SuspendLayout()
        CType(Me.SpinEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioGroup5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.SpinEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioGroup4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.SpinEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioGroup3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.CalcEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioGroup2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl27.SuspendLayout()
        CType(Me.GroupControl42, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl42.SuspendLayout()
        CType(Me.SpinEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GroupControl43, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl43.SuspendLayout()
        CType(Me.GroupControl44, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl44.SuspendLayout()
        CType(Me.optConsisteCampos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl46, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl46.SuspendLayout()
        CType(Me.SpinEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl45, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl45.SuspendLayout()
        CType(Me.optValidarCelular.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GroupControl52, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl52.SuspendLayout()
        CType(Me.GroupControl55, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl55.SuspendLayout()
        CType(Me.SpinEdit11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl47, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl47.SuspendLayout()
        CType(Me.GroupControl48, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl48.SuspendLayout()
        CType(Me.GroupControl51, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl51.SuspendLayout()
        CType(Me.CalcEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioGroup20.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl49, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl49.SuspendLayout()
        CType(Me.GroupControl50, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl50.SuspendLayout()
        CType(Me.SpinEdit10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioGroup21.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.GroupControl53, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl53.SuspendLayout()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        CType(Me.GroupControl58, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl58.SuspendLayout()
        CType(Me.RadioGroup25.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl29, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl29.SuspendLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.GroupControl40, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl40.SuspendLayout()
        CType(Me.RadioGroup18.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl34, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl34.SuspendLayout()
        CType(Me.RadioGroup8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl38, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl38.SuspendLayout()
        CType(Me.RadioGroup16.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl39, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl39.SuspendLayout()
        CType(Me.RadioGroup17.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl26.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl33, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl33.SuspendLayout()
        CType(Me.RadioGroup11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl32.SuspendLayout()
        CType(Me.RadioGroup10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl30.SuspendLayout()
        CType(Me.RadioGroup9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.GroupControl35, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl35.SuspendLayout()
        CType(Me.RadioGroup14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl36, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl36.SuspendLayout()
        CType(Me.RadioGroup13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl37, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl37.SuspendLayout()
        CType(Me.RadioGroup12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup2
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup2})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navSalvar, Me.navSair})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 90
        Me.NavBarControl1.OptionsNavPane.ShowExpandButton = False
        Me.NavBarControl1.OptionsNavPane.ShowHeaderText = False
        Me.NavBarControl1.OptionsNavPane.ShowOverflowButton = False
        Me.NavBarControl1.OptionsNavPane.ShowOverflowPanel = False
        Me.NavBarControl1.OptionsNavPane.ShowSplitter = False
        Me.NavBarControl1.Size = New System.Drawing.Size(90, 633)
        Me.NavBarControl1.TabIndex = 31
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup2
        '
        Me.NavBarGroup2.Caption = ""
        Me.NavBarGroup2.Expanded = True
        Me.NavBarGroup2.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navSalvar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.NavBarGroup2.Name = "NavBarGroup2"
        '
        'navSalvar
        '
        Me.navSalvar.Appearance.Options.UseTextOptions = True
        Me.navSalvar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSalvar.Caption = "Salvar"
        Me.navSalvar.ImageOptions.SvgImage = CType(resources.GetObject("navSalvar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSalvar.Name = "navSalvar"
        '
        'navSair
        '
        Me.navSair.Appearance.Options.UseTextOptions = True
        Me.navSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSair.Caption = "Sair"
        Me.navSair.ImageOptions.SvgImage = CType(resources.GetObject("navSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSair.Name = "navSair"
        '
        'GroupControl15
        '
        Me.GroupControl15.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl15.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl15.AppearanceCaption.Options.UseFont = True
        Me.GroupControl15.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl15.Controls.Add(Me.GroupControl41)
        Me.GroupControl15.Controls.Add(Me.GroupControl17)
        Me.GroupControl15.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl15.Location = New System.Drawing.Point(0, 85)
        Me.GroupControl15.Name = "GroupControl15"
        Me.GroupControl15.Size = New System.Drawing.Size(720, 105)
        Me.GroupControl15.TabIndex = 6
        Me.GroupControl15.Text = "Acordo"
        '
        'GroupControl41
        '
        Me.GroupControl41.Controls.Add(Me.RadioGroup19)
        Me.GroupControl41.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl41.Location = New System.Drawing.Point(310, 22)
        Me.GroupControl41.Name = "GroupControl41"
        Me.GroupControl41.Size = New System.Drawing.Size(308, 81)
        Me.GroupControl41.TabIndex = 1
        Me.GroupControl41.Text = "Permite Acordo de Contratos que já estão em Acordo"
        '
        'RadioGroup19
        '
        Me.RadioGroup19.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CredparametrosBindingSource, "acordodeacordo", True))
        Me.RadioGroup19.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadioGroup19.EnterMoveNextControl = True
        Me.RadioGroup19.Location = New System.Drawing.Point(2, 22)
        Me.RadioGroup19.Name = "RadioGroup19"
        Me.RadioGroup19.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioGroup19.Properties.Appearance.Options.UseFont = True
        Me.RadioGroup19.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sim")})
        Me.RadioGroup19.Size = New System.Drawing.Size(149, 57)
        Me.RadioGroup19.TabIndex = 0
        '
        'CredparametrosBindingSource
        '
        Me.CredparametrosBindingSource.DataMember = "cred_parametros"
        Me.CredparametrosBindingSource.DataSource = Me.DsCrediario
        '
        'DsCrediario
        '
        Me.DsCrediario.DataSetName = "dsCrediario"
        Me.DsCrediario.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupControl17
        '
        Me.GroupControl17.Controls.Add(Me.GroupControl28)
        Me.GroupControl17.Controls.Add(Me.RadioGroup7)
        Me.GroupControl17.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl17.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl17.Name = "GroupControl17"
        Me.GroupControl17.Size = New System.Drawing.Size(308, 81)
        Me.GroupControl17.TabIndex = 0
        Me.GroupControl17.Text = "Permite Acordo"
        '
        'GroupControl28
        '
        Me.GroupControl28.Controls.Add(Me.SpinEdit7)
        Me.GroupControl28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl28.Location = New System.Drawing.Point(151, 22)
        Me.GroupControl28.Name = "GroupControl28"
        Me.GroupControl28.Size = New System.Drawing.Size(155, 57)
        Me.GroupControl28.TabIndex = 2
        Me.GroupControl28.Text = "A partir de atraso em dias"
        '
        'SpinEdit7
        '
        Me.SpinEdit7.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CredparametrosBindingSource, "vacordoparcelado", True))
        Me.SpinEdit7.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit7.EnterMoveNextControl = True
        Me.SpinEdit7.Location = New System.Drawing.Point(8, 25)
        Me.SpinEdit7.Name = "SpinEdit7"
        Me.SpinEdit7.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEdit7.Properties.Appearance.Options.UseFont = True
        Me.SpinEdit7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, False, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.SpinEdit7.Properties.DisplayFormat.FormatString = "n0"
        Me.SpinEdit7.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit7.Properties.EditFormat.FormatString = "n0"
        Me.SpinEdit7.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit7.Properties.Mask.EditMask = "n0"
        Me.SpinEdit7.Properties.MaxLength = 4
        Me.SpinEdit7.Properties.MaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.SpinEdit7.Size = New System.Drawing.Size(142, 28)
        Me.SpinEdit7.TabIndex = 1
        '
        'RadioGroup7
        '
        Me.RadioGroup7.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CredparametrosBindingSource, "facordoparcelado", True))
        Me.RadioGroup7.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadioGroup7.EnterMoveNextControl = True
        Me.RadioGroup7.Location = New System.Drawing.Point(2, 22)
        Me.RadioGroup7.Name = "RadioGroup7"
        Me.RadioGroup7.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioGroup7.Properties.Appearance.Options.UseFont = True
        Me.RadioGroup7.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sim")})
        Me.RadioGroup7.Size = New System.Drawing.Size(149, 57)
        Me.RadioGroup7.TabIndex = 0
        '
        'GroupControl12
        '
        Me.GroupControl12.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl12.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl12.AppearanceCaption.Options.UseFont = True
        Me.GroupControl12.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl12.Controls.Add(Me.GroupControl25)
        Me.GroupControl12.Controls.Add(Me.GroupControl13)
        Me.GroupControl12.Controls.Add(Me.GroupControl23)
        Me.GroupControl12.Controls.Add(Me.GroupControl24)
        Me.GroupControl12.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl12.Location = New System.Drawing.Point(0, 416)
        Me.GroupControl12.Name = "GroupControl12"
        Me.GroupControl12.Size = New System.Drawing.Size(720, 85)
        Me.GroupControl12.TabIndex = 4
        Me.GroupControl12.Text = "Valores Mínimos e Máximos"
        '
        'GroupControl25
        '
        Me.GroupControl25.Controls.Add(Me.CalcEdit11)
        Me.GroupControl25.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl25.Location = New System.Drawing.Point(513, 22)
        Me.GroupControl25.Name = "GroupControl25"
        Me.GroupControl25.Size = New System.Drawing.Size(153, 61)
        Me.GroupControl25.TabIndex = 3
        Me.GroupControl25.Text = "Valor Máximo da Parcela"
        '
        'CalcEdit11
        '
        Me.CalcEdit11.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CredparametrosBindingSource, "maxparcela", True))
        Me.CalcEdit11.EnterMoveNextControl = True
        Me.CalcEdit11.Location = New System.Drawing.Point(5, 28)
        Me.CalcEdit11.Name = "CalcEdit11"
        Me.CalcEdit11.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalcEdit11.Properties.Appearance.Options.UseFont = True
        Me.CalcEdit11.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, False, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.CalcEdit11.Properties.DisplayFormat.FormatString = "n2"
        Me.CalcEdit11.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEdit11.Properties.EditFormat.FormatString = "n2"
        Me.CalcEdit11.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEdit11.Properties.Mask.EditMask = "n2"
        Me.CalcEdit11.Properties.MaxLength = 8
        Me.CalcEdit11.Properties.NullText = "0"
        Me.CalcEdit11.Size = New System.Drawing.Size(141, 28)
        Me.CalcEdit11.TabIndex = 1
        '
        'GroupControl13
        '
        Me.GroupControl13.Controls.Add(Me.CalcEdit10)
        Me.GroupControl13.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl13.Location = New System.Drawing.Point(360, 22)
        Me.GroupControl13.Name = "GroupControl13"
        Me.GroupControl13.Size = New System.Drawing.Size(153, 61)
        Me.GroupControl13.TabIndex = 2
        Me.GroupControl13.Text = "Valor Máximo Financiado"
        '
        'CalcEdit10
        '
        Me.CalcEdit10.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CredparametrosBindingSource, "maxvalor", True))
        Me.CalcEdit10.EnterMoveNextControl = True
        Me.CalcEdit10.Location = New System.Drawing.Point(5, 28)
        Me.CalcEdit10.Name = "CalcEdit10"
        Me.CalcEdit10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalcEdit10.Properties.Appearance.Options.UseFont = True
        Me.CalcEdit10.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, False, False, EditorButtonImageOptions3, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject9, SerializableAppearanceObject10, SerializableAppearanceObject11, SerializableAppearanceObject12, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.CalcEdit10.Properties.DisplayFormat.FormatString = "n2"
        Me.CalcEdit10.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEdit10.Properties.EditFormat.FormatString = "n2"
        Me.CalcEdit10.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEdit10.Properties.Mask.EditMask = "n2"
        Me.CalcEdit10.Properties.MaxLength = 8
        Me.CalcEdit10.Properties.NullText = "0"
        Me.CalcEdit10.Size = New System.Drawing.Size(141, 28)
        Me.CalcEdit10.TabIndex = 1
        '
        'GroupControl23
        '
        Me.GroupControl23.Controls.Add(Me.CalcEdit9)
        Me.GroupControl23.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl23.Location = New System.Drawing.Point(210, 22)
        Me.GroupControl23.Name = "GroupControl23"
        Me.GroupControl23.Size = New System.Drawing.Size(150, 61)
        Me.GroupControl23.TabIndex = 1
        Me.GroupControl23.Text = "Valor Mínimo da Parcela"
        '
        'CalcEdit9
        '
        Me.CalcEdit9.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CredparametrosBindingSource, "minparcela", True))
        Me.CalcEdit9.EnterMoveNextControl = True
        Me.CalcEdit9.Location = New System.Drawing.Point(5, 28)
        Me.CalcEdit9.Name = "CalcEdit9"
        Me.CalcEdit9.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalcEdit9.Properties.Appearance.Options.UseFont = True
        Me.CalcEdit9.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, False, False, EditorButtonImageOptions4, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject13, SerializableAppearanceObject14, SerializableAppearanceObject15, SerializableAppearanceObject16, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.CalcEdit9.Properties.DisplayFormat.FormatString = "n2"
        Me.CalcEdit9.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEdit9.Properties.EditFormat.FormatString = "n2"
        Me.CalcEdit9.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEdit9.Properties.Mask.EditMask = "n2"
        Me.CalcEdit9.Properties.MaxLength = 8
        Me.CalcEdit9.Properties.NullText = "0"
        Me.CalcEdit9.Size = New System.Drawing.Size(139, 28)
        Me.CalcEdit9.TabIndex = 0
        '
        'GroupControl24
        '
        Me.GroupControl24.Controls.Add(Me.CalcEdit8)
        Me.GroupControl24.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl24.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl24.Name = "GroupControl24"
        Me.GroupControl24.Size = New System.Drawing.Size(208, 61)
        Me.GroupControl24.TabIndex = 0
        Me.GroupControl24.Text = "Valor Mínimo Financiado"
        '
        'CalcEdit8
        '
        Me.CalcEdit8.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CredparametrosBindingSource, "minvalor", True))
        Me.CalcEdit8.EnterMoveNextControl = True
        Me.CalcEdit8.Location = New System.Drawing.Point(5, 28)
        Me.CalcEdit8.Name = "CalcEdit8"
        Me.CalcEdit8.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalcEdit8.Properties.Appearance.Options.UseFont = True
        Me.CalcEdit8.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, False, False, EditorButtonImageOptions5, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject17, SerializableAppearanceObject18, SerializableAppearanceObject19, SerializableAppearanceObject20, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.CalcEdit8.Properties.DisplayFormat.FormatString = "n2"
        Me.CalcEdit8.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEdit8.Properties.EditFormat.FormatString = "n2"
        Me.CalcEdit8.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEdit8.Properties.Mask.EditMask = "n2"
        Me.CalcEdit8.Properties.MaxLength = 8
        Me.CalcEdit8.Properties.NullText = "0"
        Me.CalcEdit8.Size = New System.Drawing.Size(149, 28)
        Me.CalcEdit8.TabIndex = 0
        '
        'GroupControl16
        '
        Me.GroupControl16.Controls.Add(Me.SpinEdit6)
        Me.GroupControl16.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl16.Location = New System.Drawing.Point(153, 22)
        Me.GroupControl16.Name = "GroupControl16"
        Me.GroupControl16.Size = New System.Drawing.Size(157, 61)
        Me.GroupControl16.TabIndex = 1
        Me.GroupControl16.Text = "Não cobrar Multa/Juros até"
        '
        'SpinEdit6
        '
        Me.SpinEdit6.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CredparametrosBindingSource, "vldiasmulta", True))
        Me.SpinEdit6.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit6.EnterMoveNextControl = True
        Me.SpinEdit6.Location = New System.Drawing.Point(6, 28)
        Me.SpinEdit6.Name = "SpinEdit6"
        Me.SpinEdit6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEdit6.Properties.Appearance.Options.UseFont = True
        Me.SpinEdit6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, False, False, EditorButtonImageOptions6, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject21, SerializableAppearanceObject22, SerializableAppearanceObject23, SerializableAppearanceObject24, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.SpinEdit6.Properties.DisplayFormat.FormatString = "n0"
        Me.SpinEdit6.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit6.Properties.EditFormat.FormatString = "n0"
        Me.SpinEdit6.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit6.Properties.Mask.EditMask = "n0"
        Me.SpinEdit6.Properties.MaxLength = 4
        Me.SpinEdit6.Properties.MaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.SpinEdit6.Size = New System.Drawing.Size(144, 28)
        Me.SpinEdit6.TabIndex = 2
        '
        'GroupControl18
        '
        Me.GroupControl18.Controls.Add(Me.CalcEdit4)
        Me.GroupControl18.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl18.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl18.Name = "GroupControl18"
        Me.GroupControl18.Size = New System.Drawing.Size(151, 61)
        Me.GroupControl18.TabIndex = 0
        Me.GroupControl18.Text = "% de Multa"
        '
        'CalcEdit4
        '
        Me.CalcEdit4.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CredparametrosBindingSource, "vlmulta", True))
        Me.CalcEdit4.EnterMoveNextControl = True
        Me.CalcEdit4.Location = New System.Drawing.Point(5, 28)
        Me.CalcEdit4.Name = "CalcEdit4"
        Me.CalcEdit4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalcEdit4.Properties.Appearance.Options.UseFont = True
        Me.CalcEdit4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, False, False, EditorButtonImageOptions7, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject25, SerializableAppearanceObject26, SerializableAppearanceObject27, SerializableAppearanceObject28, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.CalcEdit4.Properties.DisplayFormat.FormatString = "n2"
        Me.CalcEdit4.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEdit4.Properties.EditFormat.FormatString = "n2"
        Me.CalcEdit4.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEdit4.Properties.Mask.EditMask = "n2"
        Me.CalcEdit4.Properties.MaxLength = 8
        Me.CalcEdit4.Properties.NullText = "0"
        Me.CalcEdit4.Size = New System.Drawing.Size(140, 28)
        Me.CalcEdit4.TabIndex = 0
        '
        'GroupControl11
        '
        Me.GroupControl11.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl11.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl11.AppearanceCaption.Options.UseFont = True
        Me.GroupControl11.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl11.Controls.Add(Me.fraLimiteFixo2)
        Me.GroupControl11.Controls.Add(Me.fraLimiteFixo1)
        Me.GroupControl11.Controls.Add(Me.PanelControl8)
        Me.GroupControl11.Controls.Add(Me.RadioGroup6)
        Me.GroupControl11.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl11.Location = New System.Drawing.Point(0, 261)
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.Size = New System.Drawing.Size(720, 155)
        Me.GroupControl11.TabIndex = 3
        Me.GroupControl11.Text = "Cálculo do Limite de Crédito"
        '
        'fraLimiteFixo2
        '
        Me.fraLimiteFixo2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraLimiteFixo2.AppearanceCaption.Options.UseFont = True
        Me.fraLimiteFixo2.Controls.Add(Me.GroupControl22)
        Me.fraLimiteFixo2.Controls.Add(Me.GroupControl20)
        Me.fraLimiteFixo2.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraLimiteFixo2.Location = New System.Drawing.Point(513, 22)
        Me.fraLimiteFixo2.Name = "fraLimiteFixo2"
        Me.fraLimiteFixo2.Size = New System.Drawing.Size(153, 131)
        Me.fraLimiteFixo2.TabIndex = 3
        Me.fraLimiteFixo2.Text = "Limite Cliente Crediário"
        '
        'GroupControl22
        '
        Me.GroupControl22.Controls.Add(Me.CalcEdit7)
        Me.GroupControl22.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl22.Location = New System.Drawing.Point(2, 75)
        Me.GroupControl22.Name = "GroupControl22"
        Me.GroupControl22.Size = New System.Drawing.Size(149, 53)
        Me.GroupControl22.TabIndex = 4
        Me.GroupControl22.Text = "Sem Entrada"
        '
        'CalcEdit7
        '
        Me.CalcEdit7.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CredparametrosBindingSource, "limite2s", True))
        Me.CalcEdit7.EnterMoveNextControl = True
        Me.CalcEdit7.Location = New System.Drawing.Point(5, 23)
        Me.CalcEdit7.Name = "CalcEdit7"
        Me.CalcEdit7.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalcEdit7.Properties.Appearance.Options.UseFont = True
        Me.CalcEdit7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, False, False, EditorButtonImageOptions8, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject29, SerializableAppearanceObject30, SerializableAppearanceObject31, SerializableAppearanceObject32, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.CalcEdit7.Properties.DisplayFormat.FormatString = "n2"
        Me.CalcEdit7.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEdit7.Properties.EditFormat.FormatString = "n2"
        Me.CalcEdit7.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEdit7.Properties.Mask.EditMask = "n2"
        Me.CalcEdit7.Properties.MaxLength = 8
        Me.CalcEdit7.Properties.NullText = "0"
        Me.CalcEdit7.Size = New System.Drawing.Size(139, 28)
        Me.CalcEdit7.TabIndex = 0
        '
        'GroupControl20
        '
        Me.GroupControl20.Controls.Add(Me.CalcEdit3)
        Me.GroupControl20.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl20.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl20.Name = "GroupControl20"
        Me.GroupControl20.Size = New System.Drawing.Size(149, 53)
        Me.GroupControl20.TabIndex = 3
        Me.GroupControl20.Text = "Com Entrada"
        '
        'CalcEdit3
        '
        Me.CalcEdit3.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CredparametrosBindingSource, "limite2c", True))
        Me.CalcEdit3.EnterMoveNextControl = True
        Me.CalcEdit3.Location = New System.Drawing.Point(5, 23)
        Me.CalcEdit3.Name = "CalcEdit3"
        Me.CalcEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalcEdit3.Properties.Appearance.Options.UseFont = True
        Me.CalcEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, False, False, EditorButtonImageOptions9, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject33, SerializableAppearanceObject34, SerializableAppearanceObject35, SerializableAppearanceObject36, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.CalcEdit3.Properties.DisplayFormat.FormatString = "n2"
        Me.CalcEdit3.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEdit3.Properties.EditFormat.FormatString = "n2"
        Me.CalcEdit3.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEdit3.Properties.Mask.EditMask = "n2"
        Me.CalcEdit3.Properties.MaxLength = 8
        Me.CalcEdit3.Properties.NullText = "0"
        Me.CalcEdit3.Size = New System.Drawing.Size(139, 28)
        Me.CalcEdit3.TabIndex = 0
        '
        'fraLimiteFixo1
        '
        Me.fraLimiteFixo1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraLimiteFixo1.AppearanceCaption.Options.UseFont = True
        Me.fraLimiteFixo1.Controls.Add(Me.GroupControl21)
        Me.fraLimiteFixo1.Controls.Add(Me.GroupControl19)
        Me.fraLimiteFixo1.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraLimiteFixo1.Location = New System.Drawing.Point(360, 22)
        Me.fraLimiteFixo1.Name = "fraLimiteFixo1"
        Me.fraLimiteFixo1.Size = New System.Drawing.Size(153, 131)
        Me.fraLimiteFixo1.TabIndex = 2
        Me.fraLimiteFixo1.Text = "Limite 1ª Compra"
        '
        'GroupControl21
        '
        Me.GroupControl21.Controls.Add(Me.CalcEdit6)
        Me.GroupControl21.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl21.Location = New System.Drawing.Point(2, 75)
        Me.GroupControl21.Name = "GroupControl21"
        Me.GroupControl21.Size = New System.Drawing.Size(149, 53)
        Me.GroupControl21.TabIndex = 3
        Me.GroupControl21.Text = "Sem Entrada"
        '
        'CalcEdit6
        '
        Me.CalcEdit6.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CredparametrosBindingSource, "limite1s", True))
        Me.CalcEdit6.EnterMoveNextControl = True
        Me.CalcEdit6.Location = New System.Drawing.Point(5, 23)
        Me.CalcEdit6.Name = "CalcEdit6"
        Me.CalcEdit6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalcEdit6.Properties.Appearance.Options.UseFont = True
        Me.CalcEdit6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, False, False, EditorButtonImageOptions10, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject37, SerializableAppearanceObject38, SerializableAppearanceObject39, SerializableAppearanceObject40, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.CalcEdit6.Properties.DisplayFormat.FormatString = "n2"
        Me.CalcEdit6.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEdit6.Properties.EditFormat.FormatString = "n2"
        Me.CalcEdit6.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEdit6.Properties.Mask.EditMask = "n2"
        Me.CalcEdit6.Properties.MaxLength = 8
        Me.CalcEdit6.Properties.NullText = "0"
        Me.CalcEdit6.Size = New System.Drawing.Size(138, 28)
        Me.CalcEdit6.TabIndex = 0
        '
        'GroupControl19
        '
        Me.GroupControl19.Controls.Add(Me.CalcEdit2)
        Me.GroupControl19.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl19.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl19.Name = "GroupControl19"
        Me.GroupControl19.Size = New System.Drawing.Size(149, 53)
        Me.GroupControl19.TabIndex = 2
        Me.GroupControl19.Text = "Com Entrada"
        '
        'CalcEdit2
        '
        Me.CalcEdit2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CredparametrosBindingSource, "limite1c", True))
        Me.CalcEdit2.EnterMoveNextControl = True
        Me.CalcEdit2.Location = New System.Drawing.Point(5, 23)
        Me.CalcEdit2.Name = "CalcEdit2"
        Me.CalcEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalcEdit2.Properties.Appearance.Options.UseFont = True
        Me.CalcEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, False, False, EditorButtonImageOptions11, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject41, SerializableAppearanceObject42, SerializableAppearanceObject43, SerializableAppearanceObject44, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.CalcEdit2.Properties.DisplayFormat.FormatString = "n2"
        Me.CalcEdit2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEdit2.Properties.EditFormat.FormatString = "n2"
        Me.CalcEdit2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEdit2.Properties.Mask.EditMask = "n2"
        Me.CalcEdit2.Properties.MaxLength = 8
        Me.CalcEdit2.Properties.NullText = "0"
        Me.CalcEdit2.Size = New System.Drawing.Size(138, 28)
        Me.CalcEdit2.TabIndex = 0
        '
        'PanelControl8
        '
        Me.PanelControl8.Controls.Add(Me.GroupControl54)
        Me.PanelControl8.Controls.Add(Me.GroupControl14)
        Me.PanelControl8.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl8.Location = New System.Drawing.Point(210, 22)
        Me.PanelControl8.Name = "PanelControl8"
        Me.PanelControl8.Size = New System.Drawing.Size(150, 131)
        Me.PanelControl8.TabIndex = 5
        '
        'GroupControl54
        '
        Me.GroupControl54.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl54.AppearanceCaption.Options.UseFont = True
        Me.GroupControl54.Controls.Add(Me.RadioGroup22)
        Me.GroupControl54.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl54.Location = New System.Drawing.Point(2, 60)
        Me.GroupControl54.Name = "GroupControl54"
        Me.GroupControl54.Size = New System.Drawing.Size(146, 69)
        Me.GroupControl54.TabIndex = 4
        Me.GroupControl54.Text = "Usar Pré Analise"
        '
        'RadioGroup22
        '
        Me.RadioGroup22.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CredparametrosBindingSource, "usarpreanalise", True))
        Me.RadioGroup22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioGroup22.EnterMoveNextControl = True
        Me.RadioGroup22.Location = New System.Drawing.Point(2, 22)
        Me.RadioGroup22.Name = "RadioGroup22"
        Me.RadioGroup22.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioGroup22.Properties.Appearance.Options.UseFont = True
        Me.RadioGroup22.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sim")})
        Me.RadioGroup22.Size = New System.Drawing.Size(142, 45)
        Me.RadioGroup22.TabIndex = 1
        '
        'GroupControl14
        '
        Me.GroupControl14.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl14.AppearanceCaption.Options.UseFont = True
        Me.GroupControl14.Controls.Add(Me.SpinEdit5)
        Me.GroupControl14.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl14.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl14.Name = "GroupControl14"
        Me.GroupControl14.Size = New System.Drawing.Size(146, 58)
        Me.GroupControl14.TabIndex = 1
        Me.GroupControl14.Text = "Validade da Análise"
        '
        'SpinEdit5
        '
        Me.SpinEdit5.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CredparametrosBindingSource, "validadeconsulta", True))
        Me.SpinEdit5.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit5.EnterMoveNextControl = True
        Me.SpinEdit5.Location = New System.Drawing.Point(6, 25)
        Me.SpinEdit5.Name = "SpinEdit5"
        Me.SpinEdit5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEdit5.Properties.Appearance.Options.UseFont = True
        Me.SpinEdit5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, False, False, EditorButtonImageOptions12, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject45, SerializableAppearanceObject46, SerializableAppearanceObject47, SerializableAppearanceObject48, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.SpinEdit5.Properties.DisplayFormat.FormatString = "n0"
        Me.SpinEdit5.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit5.Properties.EditFormat.FormatString = "n0"
        Me.SpinEdit5.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit5.Properties.MaskSettings.Set("mask", "n0")
        Me.SpinEdit5.Properties.MaxLength = 3
        Me.SpinEdit5.Properties.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.SpinEdit5.Size = New System.Drawing.Size(136, 28)
        Me.SpinEdit5.TabIndex = 1
        '
        'RadioGroup6
        '
        Me.RadioGroup6.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CredparametrosBindingSource, "tipocalculo", True))
        Me.RadioGroup6.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadioGroup6.EnterMoveNextControl = True
        Me.RadioGroup6.Location = New System.Drawing.Point(2, 22)
        Me.RadioGroup6.Name = "RadioGroup6"
        Me.RadioGroup6.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioGroup6.Properties.Appearance.Options.UseFont = True
        Me.RadioGroup6.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Faixas de Score"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Faixas de Renda"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Valores Fixos")})
        Me.RadioGroup6.Size = New System.Drawing.Size(208, 131)
        Me.RadioGroup6.TabIndex = 0
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.GroupControl31)
        Me.PanelControl4.Controls.Add(Me.GroupControl9)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(0, 174)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(720, 87)
        Me.PanelControl4.TabIndex = 2
        '
        'GroupControl31
        '
        Me.GroupControl31.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl31.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl31.AppearanceCaption.Options.UseFont = True
        Me.GroupControl31.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl31.Controls.Add(Me.RadioGroup15)
        Me.GroupControl31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl31.Location = New System.Drawing.Point(360, 2)
        Me.GroupControl31.Name = "GroupControl31"
        Me.GroupControl31.Size = New System.Drawing.Size(358, 83)
        Me.GroupControl31.TabIndex = 1
        Me.GroupControl31.Text = "Liberar novo contrato para cliente em acordo"
        '
        'RadioGroup15
        '
        Me.RadioGroup15.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CredparametrosBindingSource, "fvendeemacordo", True))
        Me.RadioGroup15.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadioGroup15.EnterMoveNextControl = True
        Me.RadioGroup15.Location = New System.Drawing.Point(2, 22)
        Me.RadioGroup15.Name = "RadioGroup15"
        Me.RadioGroup15.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioGroup15.Properties.Appearance.Options.UseFont = True
        Me.RadioGroup15.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sim")})
        Me.RadioGroup15.Size = New System.Drawing.Size(206, 59)
        Me.RadioGroup15.TabIndex = 0
        '
        'GroupControl9
        '
        Me.GroupControl9.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl9.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl9.AppearanceCaption.Options.UseFont = True
        Me.GroupControl9.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl9.Controls.Add(Me.GroupControl10)
        Me.GroupControl9.Controls.Add(Me.RadioGroup5)
        Me.GroupControl9.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl9.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(358, 83)
        Me.GroupControl9.TabIndex = 0
        Me.GroupControl9.Text = "Média histórica de atraso do cliente"
        '
        'GroupControl10
        '
        Me.GroupControl10.Controls.Add(Me.SpinEdit4)
        Me.GroupControl10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl10.Location = New System.Drawing.Point(208, 22)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(148, 59)
        Me.GroupControl10.TabIndex = 1
        Me.GroupControl10.Text = "Valor em Dias"
        '
        'SpinEdit4
        '
        Me.SpinEdit4.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CredparametrosBindingSource, "vmediaatraso", True))
        Me.SpinEdit4.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit4.EnterMoveNextControl = True
        Me.SpinEdit4.Location = New System.Drawing.Point(8, 25)
        Me.SpinEdit4.Name = "SpinEdit4"
        Me.SpinEdit4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEdit4.Properties.Appearance.Options.UseFont = True
        Me.SpinEdit4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, False, False, EditorButtonImageOptions13, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject49, SerializableAppearanceObject50, SerializableAppearanceObject51, SerializableAppearanceObject52, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.SpinEdit4.Properties.DisplayFormat.FormatString = "n0"
        Me.SpinEdit4.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit4.Properties.EditFormat.FormatString = "n0"
        Me.SpinEdit4.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit4.Properties.Mask.EditMask = "n0"
        Me.SpinEdit4.Properties.MaxLength = 4
        Me.SpinEdit4.Properties.MaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.SpinEdit4.Size = New System.Drawing.Size(136, 28)
        Me.SpinEdit4.TabIndex = 0
        '
        'RadioGroup5
        '
        Me.RadioGroup5.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CredparametrosBindingSource, "fmediaatraso", True))
        Me.RadioGroup5.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadioGroup5.EnterMoveNextControl = True
        Me.RadioGroup5.Location = New System.Drawing.Point(2, 22)
        Me.RadioGroup5.Name = "RadioGroup5"
        Me.RadioGroup5.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioGroup5.Properties.Appearance.Options.UseFont = True
        Me.RadioGroup5.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não informado"), New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Determinar")})
        Me.RadioGroup5.Size = New System.Drawing.Size(206, 59)
        Me.RadioGroup5.TabIndex = 0
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.GroupControl7)
        Me.PanelControl3.Controls.Add(Me.GroupControl5)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(0, 87)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(720, 87)
        Me.PanelControl3.TabIndex = 1
        '
        'GroupControl7
        '
        Me.GroupControl7.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl7.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl7.AppearanceCaption.Options.UseFont = True
        Me.GroupControl7.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl7.Controls.Add(Me.GroupControl8)
        Me.GroupControl7.Controls.Add(Me.RadioGroup4)
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl7.Location = New System.Drawing.Point(360, 2)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(358, 83)
        Me.GroupControl7.TabIndex = 1
        Me.GroupControl7.Text = "Maior atraso histórico do cliente"
        '
        'GroupControl8
        '
        Me.GroupControl8.Controls.Add(Me.SpinEdit3)
        Me.GroupControl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl8.Location = New System.Drawing.Point(208, 22)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(148, 59)
        Me.GroupControl8.TabIndex = 1
        Me.GroupControl8.Text = "Valor em Dias"
        '
        'SpinEdit3
        '
        Me.SpinEdit3.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CredparametrosBindingSource, "vmaioratraso", True))
        Me.SpinEdit3.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit3.EnterMoveNextControl = True
        Me.SpinEdit3.Location = New System.Drawing.Point(8, 25)
        Me.SpinEdit3.Name = "SpinEdit3"
        Me.SpinEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEdit3.Properties.Appearance.Options.UseFont = True
        Me.SpinEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, False, False, EditorButtonImageOptions14, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject53, SerializableAppearanceObject54, SerializableAppearanceObject55, SerializableAppearanceObject56, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.SpinEdit3.Properties.DisplayFormat.FormatString = "n0"
        Me.SpinEdit3.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit3.Properties.EditFormat.FormatString = "n0"
        Me.SpinEdit3.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit3.Properties.Mask.EditMask = "n0"
        Me.SpinEdit3.Properties.MaxLength = 4
        Me.SpinEdit3.Properties.MaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.SpinEdit3.Size = New System.Drawing.Size(138, 28)
        Me.SpinEdit3.TabIndex = 0
        '
        'RadioGroup4
        '
        Me.RadioGroup4.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CredparametrosBindingSource, "fmaioratraso", True))
        Me.RadioGroup4.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadioGroup4.EnterMoveNextControl = True
        Me.RadioGroup4.Location = New System.Drawing.Point(2, 22)
        Me.RadioGroup4.Name = "RadioGroup4"
        Me.RadioGroup4.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioGroup4.Properties.Appearance.Options.UseFont = True
        Me.RadioGroup4.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não informado"), New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Determinar")})
        Me.RadioGroup4.Size = New System.Drawing.Size(206, 59)
        Me.RadioGroup4.TabIndex = 0
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl5.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl5.Controls.Add(Me.GroupControl6)
        Me.GroupControl5.Controls.Add(Me.RadioGroup3)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl5.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(358, 83)
        Me.GroupControl5.TabIndex = 0
        Me.GroupControl5.Text = "Limite de atraso para parcelas em aberto"
        '
        'GroupControl6
        '
        Me.GroupControl6.Controls.Add(Me.SpinEdit2)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl6.Location = New System.Drawing.Point(208, 22)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(148, 59)
        Me.GroupControl6.TabIndex = 1
        Me.GroupControl6.Text = "Limite em Dias"
        '
        'SpinEdit2
        '
        Me.SpinEdit2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CredparametrosBindingSource, "vatrasoaberto", True))
        Me.SpinEdit2.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit2.EnterMoveNextControl = True
        Me.SpinEdit2.Location = New System.Drawing.Point(8, 25)
        Me.SpinEdit2.Name = "SpinEdit2"
        Me.SpinEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEdit2.Properties.Appearance.Options.UseFont = True
        Me.SpinEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, False, False, EditorButtonImageOptions15, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject57, SerializableAppearanceObject58, SerializableAppearanceObject59, SerializableAppearanceObject60, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.SpinEdit2.Properties.DisplayFormat.FormatString = "n0"
        Me.SpinEdit2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit2.Properties.EditFormat.FormatString = "n0"
        Me.SpinEdit2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit2.Properties.Mask.EditMask = "n0"
        Me.SpinEdit2.Properties.MaxLength = 4
        Me.SpinEdit2.Properties.MaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.SpinEdit2.Size = New System.Drawing.Size(136, 28)
        Me.SpinEdit2.TabIndex = 0
        '
        'RadioGroup3
        '
        Me.RadioGroup3.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CredparametrosBindingSource, "fatrasoaberto", True))
        Me.RadioGroup3.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadioGroup3.EnterMoveNextControl = True
        Me.RadioGroup3.Location = New System.Drawing.Point(2, 22)
        Me.RadioGroup3.Name = "RadioGroup3"
        Me.RadioGroup3.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioGroup3.Properties.Appearance.Options.UseFont = True
        Me.RadioGroup3.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não informado"), New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Determinar")})
        Me.RadioGroup3.Size = New System.Drawing.Size(206, 59)
        Me.RadioGroup3.TabIndex = 0
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GroupControl3)
        Me.PanelControl2.Controls.Add(Me.GroupControl1)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(720, 87)
        Me.PanelControl2.TabIndex = 0
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.GroupControl4)
        Me.GroupControl3.Controls.Add(Me.RadioGroup2)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(360, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(358, 83)
        Me.GroupControl3.TabIndex = 1
        Me.GroupControl3.Text = "Renda mínima para Crediário"
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.CalcEdit1)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl4.Location = New System.Drawing.Point(208, 22)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(148, 59)
        Me.GroupControl4.TabIndex = 1
        Me.GroupControl4.Text = "Renda"
        '
        'CalcEdit1
        '
        Me.CalcEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CredparametrosBindingSource, "vrenda", True))
        Me.CalcEdit1.EnterMoveNextControl = True
        Me.CalcEdit1.Location = New System.Drawing.Point(8, 25)
        Me.CalcEdit1.Name = "CalcEdit1"
        Me.CalcEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalcEdit1.Properties.Appearance.Options.UseFont = True
        Me.CalcEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, False, False, EditorButtonImageOptions16, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject61, SerializableAppearanceObject62, SerializableAppearanceObject63, SerializableAppearanceObject64, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.CalcEdit1.Properties.DisplayFormat.FormatString = "n2"
        Me.CalcEdit1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEdit1.Properties.EditFormat.FormatString = "n2"
        Me.CalcEdit1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEdit1.Properties.Mask.EditMask = "n2"
        Me.CalcEdit1.Properties.MaxLength = 8
        Me.CalcEdit1.Properties.NullText = "0"
        Me.CalcEdit1.Size = New System.Drawing.Size(138, 28)
        Me.CalcEdit1.TabIndex = 0
        '
        'RadioGroup2
        '
        Me.RadioGroup2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CredparametrosBindingSource, "frenda", True))
        Me.RadioGroup2.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadioGroup2.EnterMoveNextControl = True
        Me.RadioGroup2.Location = New System.Drawing.Point(2, 22)
        Me.RadioGroup2.Name = "RadioGroup2"
        Me.RadioGroup2.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioGroup2.Properties.Appearance.Options.UseFont = True
        Me.RadioGroup2.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não informado"), New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Determinar")})
        Me.RadioGroup2.Size = New System.Drawing.Size(206, 59)
        Me.RadioGroup2.TabIndex = 0
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.GroupControl2)
        Me.GroupControl1.Controls.Add(Me.RadioGroup1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(358, 83)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Idade mínima para Crediário"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.SpinEdit1)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(208, 22)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(148, 59)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Idade"
        '
        'SpinEdit1
        '
        Me.SpinEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CredparametrosBindingSource, "vidade", True))
        Me.SpinEdit1.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit1.EnterMoveNextControl = True
        Me.SpinEdit1.Location = New System.Drawing.Point(8, 25)
        Me.SpinEdit1.Name = "SpinEdit1"
        Me.SpinEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEdit1.Properties.Appearance.Options.UseFont = True
        Me.SpinEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, False, False, EditorButtonImageOptions17, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject65, SerializableAppearanceObject66, SerializableAppearanceObject67, SerializableAppearanceObject68, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.SpinEdit1.Properties.DisplayFormat.FormatString = "n0"
        Me.SpinEdit1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit1.Properties.EditFormat.FormatString = "n0"
        Me.SpinEdit1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit1.Properties.Mask.EditMask = "n0"
        Me.SpinEdit1.Properties.MaxLength = 2
        Me.SpinEdit1.Properties.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.SpinEdit1.Size = New System.Drawing.Size(136, 28)
        Me.SpinEdit1.TabIndex = 0
        '
        'RadioGroup1
        '
        Me.RadioGroup1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CredparametrosBindingSource, "fidade", True))
        Me.RadioGroup1.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadioGroup1.EnterMoveNextControl = True
        Me.RadioGroup1.Location = New System.Drawing.Point(2, 22)
        Me.RadioGroup1.Name = "RadioGroup1"
        Me.RadioGroup1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioGroup1.Properties.Appearance.Options.UseFont = True
        Me.RadioGroup1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não informado"), New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Determinar")})
        Me.RadioGroup1.Size = New System.Drawing.Size(206, 59)
        Me.RadioGroup1.TabIndex = 0
        '
        'GroupControl27
        '
        Me.GroupControl27.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl27.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl27.AppearanceCaption.Options.UseFont = True
        Me.GroupControl27.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl27.Controls.Add(Me.GroupControl42)
        Me.GroupControl27.Controls.Add(Me.GroupControl16)
        Me.GroupControl27.Controls.Add(Me.GroupControl18)
        Me.GroupControl27.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl27.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl27.Name = "GroupControl27"
        Me.GroupControl27.Size = New System.Drawing.Size(720, 85)
        Me.GroupControl27.TabIndex = 5
        Me.GroupControl27.Text = "Multa/Tolerância"
        '
        'GroupControl42
        '
        Me.GroupControl42.Controls.Add(Me.SpinEdit8)
        Me.GroupControl42.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl42.Location = New System.Drawing.Point(310, 22)
        Me.GroupControl42.Name = "GroupControl42"
        Me.GroupControl42.Size = New System.Drawing.Size(157, 61)
        Me.GroupControl42.TabIndex = 2
        Me.GroupControl42.Text = "Iniciar contagem Juros após"
        '
        'SpinEdit8
        '
        Me.SpinEdit8.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CredparametrosBindingSource, "vliniciocontagem", True))
        Me.SpinEdit8.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit8.EnterMoveNextControl = True
        Me.SpinEdit8.Location = New System.Drawing.Point(6, 28)
        Me.SpinEdit8.Name = "SpinEdit8"
        Me.SpinEdit8.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEdit8.Properties.Appearance.Options.UseFont = True
        Me.SpinEdit8.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, False, False, EditorButtonImageOptions18, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject69, SerializableAppearanceObject70, SerializableAppearanceObject71, SerializableAppearanceObject72, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.SpinEdit8.Properties.DisplayFormat.FormatString = "n0"
        Me.SpinEdit8.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit8.Properties.EditFormat.FormatString = "n0"
        Me.SpinEdit8.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit8.Properties.Mask.EditMask = "n0"
        Me.SpinEdit8.Properties.MaxLength = 4
        Me.SpinEdit8.Properties.MaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.SpinEdit8.Size = New System.Drawing.Size(144, 28)
        Me.SpinEdit8.TabIndex = 2
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(90, 0)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(722, 633)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GroupControl43)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl12)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl11)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl4)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl3)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl2)
        Me.XtraTabPage1.ImageOptions.Image = My.Resources.Resources.altura30
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(720, 593)
        Me.XtraTabPage1.Text = "Parâmetros de Contratação"
        '
        'GroupControl43
        '
        Me.GroupControl43.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl43.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl43.AppearanceCaption.Options.UseFont = True
        Me.GroupControl43.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl43.Controls.Add(Me.GroupControl44)
        Me.GroupControl43.Controls.Add(Me.GroupControl46)
        Me.GroupControl43.Controls.Add(Me.GroupControl45)
        Me.GroupControl43.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Qtd SMS Enviada", True, ButtonImageOptions1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.GroupControl43.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.GroupControl43.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl43.Location = New System.Drawing.Point(0, 501)
        Me.GroupControl43.Name = "GroupControl43"
        Me.GroupControl43.Size = New System.Drawing.Size(720, 85)
        Me.GroupControl43.TabIndex = 5
        Me.GroupControl43.Text = "Validação do Cadastro"
        '
        'GroupControl44
        '
        Me.GroupControl44.Controls.Add(Me.optConsisteCampos)
        Me.GroupControl44.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Campos Obrigatórios", True, ButtonImageOptions2, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.GroupControl44.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.GroupControl44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl44.Location = New System.Drawing.Point(360, 22)
        Me.GroupControl44.Name = "GroupControl44"
        Me.GroupControl44.Size = New System.Drawing.Size(358, 61)
        Me.GroupControl44.TabIndex = 3
        Me.GroupControl44.Text = "Tipo de Análise da Ficha Cadastral"
        '
        'optConsisteCampos
        '
        Me.optConsisteCampos.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CredparametrosBindingSource, "tipoanalisecliente", True))
        Me.optConsisteCampos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optConsisteCampos.EnterMoveNextControl = True
        Me.optConsisteCampos.Location = New System.Drawing.Point(2, 22)
        Me.optConsisteCampos.Name = "optConsisteCampos"
        Me.optConsisteCampos.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optConsisteCampos.Properties.Appearance.Options.UseFont = True
        Me.optConsisteCampos.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "Livre"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Tipo 1"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Tipo 2")})
        Me.optConsisteCampos.Size = New System.Drawing.Size(354, 37)
        Me.optConsisteCampos.TabIndex = 4
        '
        'GroupControl46
        '
        Me.GroupControl46.Controls.Add(Me.SpinEdit9)
        Me.GroupControl46.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl46.Location = New System.Drawing.Point(210, 22)
        Me.GroupControl46.Name = "GroupControl46"
        Me.GroupControl46.Size = New System.Drawing.Size(150, 61)
        Me.GroupControl46.TabIndex = 1
        Me.GroupControl46.Text = "Validade (em dias)"
        '
        'SpinEdit9
        '
        Me.SpinEdit9.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CredparametrosBindingSource, "diasvalidadecel", True))
        Me.SpinEdit9.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEdit9.EnterMoveNextControl = True
        Me.SpinEdit9.Location = New System.Drawing.Point(5, 26)
        Me.SpinEdit9.Name = "SpinEdit9"
        Me.SpinEdit9.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEdit9.Properties.Appearance.Options.UseFont = True
        Me.SpinEdit9.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, False, False, EditorButtonImageOptions19, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject73, SerializableAppearanceObject74, SerializableAppearanceObject75, SerializableAppearanceObject76, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.SpinEdit9.Properties.DisplayFormat.FormatString = "n0"
        Me.SpinEdit9.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit9.Properties.EditFormat.FormatString = "n0"
        Me.SpinEdit9.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit9.Properties.Mask.EditMask = "n0"
        Me.SpinEdit9.Properties.MaxLength = 3
        Me.SpinEdit9.Properties.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.SpinEdit9.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEdit9.Size = New System.Drawing.Size(139, 28)
        Me.SpinEdit9.TabIndex = 1
        '
        'GroupControl45
        '
        Me.GroupControl45.Controls.Add(Me.optValidarCelular)
        Me.GroupControl45.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl45.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl45.Name = "GroupControl45"
        Me.GroupControl45.Size = New System.Drawing.Size(208, 61)
        Me.GroupControl45.TabIndex = 2
        Me.GroupControl45.Text = "Validação de Celular por SMS"
        '
        'optValidarCelular
        '
        Me.optValidarCelular.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CredparametrosBindingSource, "validacaocelativa", True))
        Me.optValidarCelular.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optValidarCelular.EnterMoveNextControl = True
        Me.optValidarCelular.Location = New System.Drawing.Point(2, 22)
        Me.optValidarCelular.Name = "optValidarCelular"
        Me.optValidarCelular.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optValidarCelular.Properties.Appearance.Options.UseFont = True
        Me.optValidarCelular.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ativar"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Inativar")})
        Me.optValidarCelular.Size = New System.Drawing.Size(204, 37)
        Me.optValidarCelular.TabIndex = 3
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GroupControl52)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl47)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl15)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl27)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(720, 593)
        Me.XtraTabPage2.Text = "Parâmetros de Negociação"
        '
        'GroupControl52
        '
        Me.GroupControl52.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl52.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl52.AppearanceCaption.Options.UseFont = True
        Me.GroupControl52.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl52.Controls.Add(Me.GroupControl55)
        Me.GroupControl52.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl52.Location = New System.Drawing.Point(0, 295)
        Me.GroupControl52.Name = "GroupControl52"
        Me.GroupControl52.Size = New System.Drawing.Size(720, 79)
        Me.GroupControl52.TabIndex = 8
        Me.GroupControl52.Text = "Alteração do Contrato"
        '
        'GroupControl55
        '
        Me.GroupControl55.Controls.Add(Me.SpinEdit11)
        Me.GroupControl55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl55.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl55.Name = "GroupControl55"
        Me.GroupControl55.Size = New System.Drawing.Size(716, 55)
        Me.GroupControl55.TabIndex = 0
        Me.GroupControl55.Text = "Limite para alteração do Venciemento em Dias (Multiplos de acordo com o numero da " &
    "parcela e a emissão do contrato)"
        '
        'SpinEdit11
        '
        Me.SpinEdit11.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CredparametrosBindingSource, "limitealteravencimento", True))
        Me.SpinEdit11.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit11.EnterMoveNextControl = True
        Me.SpinEdit11.Location = New System.Drawing.Point(5, 23)
        Me.SpinEdit11.Name = "SpinEdit11"
        Me.SpinEdit11.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEdit11.Properties.Appearance.Options.UseFont = True
        Me.SpinEdit11.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, False, False, EditorButtonImageOptions20, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject77, SerializableAppearanceObject78, SerializableAppearanceObject79, SerializableAppearanceObject80, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.SpinEdit11.Properties.DisplayFormat.FormatString = "n0"
        Me.SpinEdit11.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit11.Properties.EditFormat.FormatString = "n0"
        Me.SpinEdit11.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit11.Properties.Mask.EditMask = "n0"
        Me.SpinEdit11.Properties.MaxLength = 3
        Me.SpinEdit11.Properties.MaxValue = New Decimal(New Integer() {120, 0, 0, 0})
        Me.SpinEdit11.Size = New System.Drawing.Size(140, 28)
        Me.SpinEdit11.TabIndex = 1
        '
        'GroupControl47
        '
        Me.GroupControl47.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl47.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl47.AppearanceCaption.Options.UseFont = True
        Me.GroupControl47.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl47.Controls.Add(Me.GroupControl48)
        Me.GroupControl47.Controls.Add(Me.GroupControl49)
        Me.GroupControl47.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl47.Location = New System.Drawing.Point(0, 190)
        Me.GroupControl47.Name = "GroupControl47"
        Me.GroupControl47.Size = New System.Drawing.Size(720, 105)
        Me.GroupControl47.TabIndex = 7
        Me.GroupControl47.Text = "Fechamento do Contrato"
        '
        'GroupControl48
        '
        Me.GroupControl48.Controls.Add(Me.GroupControl51)
        Me.GroupControl48.Controls.Add(Me.RadioGroup20)
        Me.GroupControl48.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl48.Location = New System.Drawing.Point(310, 22)
        Me.GroupControl48.Name = "GroupControl48"
        Me.GroupControl48.Size = New System.Drawing.Size(308, 81)
        Me.GroupControl48.TabIndex = 1
        Me.GroupControl48.Text = "Permite Alteração de Valores (desativado)"
        Me.GroupControl48.Visible = False
        '
        'GroupControl51
        '
        Me.GroupControl51.Controls.Add(Me.CalcEdit5)
        Me.GroupControl51.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl51.Location = New System.Drawing.Point(151, 22)
        Me.GroupControl51.Name = "GroupControl51"
        Me.GroupControl51.Size = New System.Drawing.Size(155, 57)
        Me.GroupControl51.TabIndex = 3
        Me.GroupControl51.Text = "Tolerância por Parcela"
        '
        'CalcEdit5
        '
        Me.CalcEdit5.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CredparametrosBindingSource, "alteravalormargem", True))
        Me.CalcEdit5.EnterMoveNextControl = True
        Me.CalcEdit5.Location = New System.Drawing.Point(5, 25)
        Me.CalcEdit5.Name = "CalcEdit5"
        Me.CalcEdit5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalcEdit5.Properties.Appearance.Options.UseFont = True
        Me.CalcEdit5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, False, False, EditorButtonImageOptions21, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject81, SerializableAppearanceObject82, SerializableAppearanceObject83, SerializableAppearanceObject84, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.CalcEdit5.Properties.DisplayFormat.FormatString = "n2"
        Me.CalcEdit5.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEdit5.Properties.EditFormat.FormatString = "n2"
        Me.CalcEdit5.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEdit5.Properties.Mask.EditMask = "n2"
        Me.CalcEdit5.Properties.MaxLength = 5
        Me.CalcEdit5.Properties.NullText = "0"
        Me.CalcEdit5.Size = New System.Drawing.Size(146, 28)
        Me.CalcEdit5.TabIndex = 1
        '
        'RadioGroup20
        '
        Me.RadioGroup20.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CredparametrosBindingSource, "alteravalorcaixa", True))
        Me.RadioGroup20.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadioGroup20.EnterMoveNextControl = True
        Me.RadioGroup20.Location = New System.Drawing.Point(2, 22)
        Me.RadioGroup20.Name = "RadioGroup20"
        Me.RadioGroup20.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioGroup20.Properties.Appearance.Options.UseFont = True
        Me.RadioGroup20.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sim")})
        Me.RadioGroup20.Size = New System.Drawing.Size(149, 57)
        Me.RadioGroup20.TabIndex = 0
        '
        'GroupControl49
        '
        Me.GroupControl49.Controls.Add(Me.GroupControl50)
        Me.GroupControl49.Controls.Add(Me.RadioGroup21)
        Me.GroupControl49.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl49.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl49.Name = "GroupControl49"
        Me.GroupControl49.Size = New System.Drawing.Size(308, 81)
        Me.GroupControl49.TabIndex = 0
        Me.GroupControl49.Text = "Permite Alteração de Vencimentos"
        '
        'GroupControl50
        '
        Me.GroupControl50.Controls.Add(Me.SpinEdit10)
        Me.GroupControl50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl50.Location = New System.Drawing.Point(151, 22)
        Me.GroupControl50.Name = "GroupControl50"
        Me.GroupControl50.Size = New System.Drawing.Size(155, 57)
        Me.GroupControl50.TabIndex = 2
        Me.GroupControl50.Text = "Dias de Tolerância"
        '
        'SpinEdit10
        '
        Me.SpinEdit10.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CredparametrosBindingSource, "alteravencemargem", True))
        Me.SpinEdit10.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit10.EnterMoveNextControl = True
        Me.SpinEdit10.Location = New System.Drawing.Point(8, 25)
        Me.SpinEdit10.Name = "SpinEdit10"
        Me.SpinEdit10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEdit10.Properties.Appearance.Options.UseFont = True
        Me.SpinEdit10.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, False, False, EditorButtonImageOptions22, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject85, SerializableAppearanceObject86, SerializableAppearanceObject87, SerializableAppearanceObject88, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.SpinEdit10.Properties.DisplayFormat.FormatString = "n0"
        Me.SpinEdit10.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit10.Properties.EditFormat.FormatString = "n0"
        Me.SpinEdit10.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit10.Properties.Mask.EditMask = "n0"
        Me.SpinEdit10.Properties.MaxLength = 2
        Me.SpinEdit10.Properties.MaxValue = New Decimal(New Integer() {15, 0, 0, 0})
        Me.SpinEdit10.Size = New System.Drawing.Size(142, 28)
        Me.SpinEdit10.TabIndex = 1
        '
        'RadioGroup21
        '
        Me.RadioGroup21.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CredparametrosBindingSource, "alteravencecaixa", True))
        Me.RadioGroup21.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadioGroup21.EnterMoveNextControl = True
        Me.RadioGroup21.Location = New System.Drawing.Point(2, 22)
        Me.RadioGroup21.Name = "RadioGroup21"
        Me.RadioGroup21.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioGroup21.Properties.Appearance.Options.UseFont = True
        Me.RadioGroup21.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sim")})
        Me.RadioGroup21.Size = New System.Drawing.Size(149, 57)
        Me.RadioGroup21.TabIndex = 0
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.GroupControl53)
        Me.XtraTabPage3.Controls.Add(Me.GroupControl29)
        Me.XtraTabPage3.Controls.Add(Me.GroupControl26)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(720, 593)
        Me.XtraTabPage3.Text = "Impressão do Contrato"
        '
        'GroupControl53
        '
        Me.GroupControl53.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl53.AppearanceCaption.Options.UseFont = True
        Me.GroupControl53.CaptionImageOptions.Image = My.Resources.Resources.altura30
        Me.GroupControl53.Controls.Add(Me.PanelControl7)
        Me.GroupControl53.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl53.Location = New System.Drawing.Point(0, 250)
        Me.GroupControl53.Name = "GroupControl53"
        Me.GroupControl53.Size = New System.Drawing.Size(720, 98)
        Me.GroupControl53.TabIndex = 9
        Me.GroupControl53.Text = "Impressão na Loja"
        '
        'PanelControl7
        '
        Me.PanelControl7.Controls.Add(Me.GroupControl58)
        Me.PanelControl7.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl7.Location = New System.Drawing.Point(2, 33)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(716, 62)
        Me.PanelControl7.TabIndex = 6
        '
        'GroupControl58
        '
        Me.GroupControl58.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl58.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl58.AppearanceCaption.Options.UseFont = True
        Me.GroupControl58.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl58.Controls.Add(Me.RadioGroup25)
        Me.GroupControl58.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl58.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl58.Name = "GroupControl58"
        Me.GroupControl58.Size = New System.Drawing.Size(712, 58)
        Me.GroupControl58.TabIndex = 0
        Me.GroupControl58.Text = "Impressão do Comprovante de Pagamento de Parcela"
        '
        'RadioGroup25
        '
        Me.RadioGroup25.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CredparametrosBindingSource, "imppagtolojaseparado", True))
        Me.RadioGroup25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioGroup25.EnterMoveNextControl = True
        Me.RadioGroup25.Location = New System.Drawing.Point(2, 22)
        Me.RadioGroup25.Name = "RadioGroup25"
        Me.RadioGroup25.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioGroup25.Properties.Appearance.Options.UseFont = True
        Me.RadioGroup25.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Todas parcelas pagas em um único comprovante"), New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Um comprovante impresso para cada parcela paga")})
        Me.RadioGroup25.Size = New System.Drawing.Size(708, 34)
        Me.RadioGroup25.TabIndex = 2
        '
        'GroupControl29
        '
        Me.GroupControl29.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl29.AppearanceCaption.Options.UseFont = True
        Me.GroupControl29.CaptionImageOptions.Image = My.Resources.Resources.altura30
        Me.GroupControl29.Controls.Add(Me.PanelControl6)
        Me.GroupControl29.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl29.Location = New System.Drawing.Point(0, 156)
        Me.GroupControl29.Name = "GroupControl29"
        Me.GroupControl29.Size = New System.Drawing.Size(720, 94)
        Me.GroupControl29.TabIndex = 8
        Me.GroupControl29.Text = "Contrato de Acordo"
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.GroupControl40)
        Me.PanelControl6.Controls.Add(Me.GroupControl34)
        Me.PanelControl6.Controls.Add(Me.GroupControl38)
        Me.PanelControl6.Controls.Add(Me.GroupControl39)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl6.Location = New System.Drawing.Point(2, 33)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(716, 62)
        Me.PanelControl6.TabIndex = 6
        '
        'GroupControl40
        '
        Me.GroupControl40.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl40.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl40.AppearanceCaption.Options.UseFont = True
        Me.GroupControl40.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl40.Controls.Add(Me.RadioGroup18)
        Me.GroupControl40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl40.Location = New System.Drawing.Point(461, 2)
        Me.GroupControl40.Name = "GroupControl40"
        Me.GroupControl40.Size = New System.Drawing.Size(253, 58)
        Me.GroupControl40.TabIndex = 4
        Me.GroupControl40.Text = "Tipo de Quitação"
        Me.GroupControl40.Visible = False
        '
        'RadioGroup18
        '
        Me.RadioGroup18.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CredparametrosBindingSource, "modeloquitacaoa", True))
        Me.RadioGroup18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioGroup18.EnterMoveNextControl = True
        Me.RadioGroup18.Location = New System.Drawing.Point(2, 22)
        Me.RadioGroup18.Name = "RadioGroup18"
        Me.RadioGroup18.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioGroup18.Properties.Appearance.Options.UseFont = True
        Me.RadioGroup18.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "1")})
        Me.RadioGroup18.Size = New System.Drawing.Size(249, 34)
        Me.RadioGroup18.TabIndex = 3
        '
        'GroupControl34
        '
        Me.GroupControl34.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl34.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl34.AppearanceCaption.Options.UseFont = True
        Me.GroupControl34.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl34.Controls.Add(Me.RadioGroup8)
        Me.GroupControl34.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl34.Location = New System.Drawing.Point(308, 2)
        Me.GroupControl34.Name = "GroupControl34"
        Me.GroupControl34.Size = New System.Drawing.Size(153, 58)
        Me.GroupControl34.TabIndex = 2
        Me.GroupControl34.Text = "Tipo de Carnê"
        '
        'RadioGroup8
        '
        Me.RadioGroup8.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CredparametrosBindingSource, "modelocarnea", True))
        Me.RadioGroup8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioGroup8.EnterMoveNextControl = True
        Me.RadioGroup8.Location = New System.Drawing.Point(2, 22)
        Me.RadioGroup8.Name = "RadioGroup8"
        Me.RadioGroup8.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioGroup8.Properties.Appearance.Options.UseFont = True
        Me.RadioGroup8.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "1"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "2"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "3")})
        Me.RadioGroup8.Size = New System.Drawing.Size(149, 34)
        Me.RadioGroup8.TabIndex = 3
        '
        'GroupControl38
        '
        Me.GroupControl38.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl38.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl38.AppearanceCaption.Options.UseFont = True
        Me.GroupControl38.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl38.Controls.Add(Me.RadioGroup16)
        Me.GroupControl38.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl38.Location = New System.Drawing.Point(155, 2)
        Me.GroupControl38.Name = "GroupControl38"
        Me.GroupControl38.Size = New System.Drawing.Size(153, 58)
        Me.GroupControl38.TabIndex = 3
        Me.GroupControl38.Text = "Tipo de Autorização"
        '
        'RadioGroup16
        '
        Me.RadioGroup16.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CredparametrosBindingSource, "modeloautorizacaoa", True))
        Me.RadioGroup16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioGroup16.EnterMoveNextControl = True
        Me.RadioGroup16.Location = New System.Drawing.Point(2, 22)
        Me.RadioGroup16.Name = "RadioGroup16"
        Me.RadioGroup16.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioGroup16.Properties.Appearance.Options.UseFont = True
        Me.RadioGroup16.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "1"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "2")})
        Me.RadioGroup16.Size = New System.Drawing.Size(149, 34)
        Me.RadioGroup16.TabIndex = 3
        '
        'GroupControl39
        '
        Me.GroupControl39.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl39.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl39.AppearanceCaption.Options.UseFont = True
        Me.GroupControl39.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl39.Controls.Add(Me.RadioGroup17)
        Me.GroupControl39.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl39.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl39.Name = "GroupControl39"
        Me.GroupControl39.Size = New System.Drawing.Size(153, 58)
        Me.GroupControl39.TabIndex = 0
        Me.GroupControl39.Text = "Tipo de Contrato"
        '
        'RadioGroup17
        '
        Me.RadioGroup17.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CredparametrosBindingSource, "modelocontratoa", True))
        Me.RadioGroup17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioGroup17.EnterMoveNextControl = True
        Me.RadioGroup17.Location = New System.Drawing.Point(2, 22)
        Me.RadioGroup17.Name = "RadioGroup17"
        Me.RadioGroup17.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioGroup17.Properties.Appearance.Options.UseFont = True
        Me.RadioGroup17.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "1"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "2"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "3"), New DevExpress.XtraEditors.Controls.RadioGroupItem(4, "4")})
        Me.RadioGroup17.Size = New System.Drawing.Size(149, 34)
        Me.RadioGroup17.TabIndex = 2
        '
        'GroupControl26
        '
        Me.GroupControl26.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl26.AppearanceCaption.Options.UseFont = True
        Me.GroupControl26.CaptionImageOptions.Image = My.Resources.Resources.altura30
        Me.GroupControl26.Controls.Add(Me.PanelControl1)
        Me.GroupControl26.Controls.Add(Me.PanelControl5)
        Me.GroupControl26.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl26.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl26.Name = "GroupControl26"
        Me.GroupControl26.Size = New System.Drawing.Size(720, 156)
        Me.GroupControl26.TabIndex = 7
        Me.GroupControl26.Text = "Contrato Padrão"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl33)
        Me.PanelControl1.Controls.Add(Me.GroupControl32)
        Me.PanelControl1.Controls.Add(Me.GroupControl30)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(2, 95)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(716, 62)
        Me.PanelControl1.TabIndex = 6
        '
        'GroupControl33
        '
        Me.GroupControl33.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl33.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl33.AppearanceCaption.Options.UseFont = True
        Me.GroupControl33.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl33.Controls.Add(Me.RadioGroup11)
        Me.GroupControl33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl33.Location = New System.Drawing.Point(412, 2)
        Me.GroupControl33.Name = "GroupControl33"
        Me.GroupControl33.Size = New System.Drawing.Size(302, 58)
        Me.GroupControl33.TabIndex = 1
        Me.GroupControl33.Text = "Imprimir Carnê"
        '
        'RadioGroup11
        '
        Me.RadioGroup11.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CredparametrosBindingSource, "fimpcarne", True))
        Me.RadioGroup11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioGroup11.EnterMoveNextControl = True
        Me.RadioGroup11.Location = New System.Drawing.Point(2, 22)
        Me.RadioGroup11.Name = "RadioGroup11"
        Me.RadioGroup11.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioGroup11.Properties.Appearance.Options.UseFont = True
        Me.RadioGroup11.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sim"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não")})
        Me.RadioGroup11.Size = New System.Drawing.Size(298, 34)
        Me.RadioGroup11.TabIndex = 1
        '
        'GroupControl32
        '
        Me.GroupControl32.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl32.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl32.AppearanceCaption.Options.UseFont = True
        Me.GroupControl32.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl32.Controls.Add(Me.RadioGroup10)
        Me.GroupControl32.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl32.Location = New System.Drawing.Point(207, 2)
        Me.GroupControl32.Name = "GroupControl32"
        Me.GroupControl32.Size = New System.Drawing.Size(205, 58)
        Me.GroupControl32.TabIndex = 2
        Me.GroupControl32.Text = "Imprimir Autorização"
        '
        'RadioGroup10
        '
        Me.RadioGroup10.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CredparametrosBindingSource, "fimpautorizacao", True))
        Me.RadioGroup10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioGroup10.EnterMoveNextControl = True
        Me.RadioGroup10.Location = New System.Drawing.Point(2, 22)
        Me.RadioGroup10.Name = "RadioGroup10"
        Me.RadioGroup10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioGroup10.Properties.Appearance.Options.UseFont = True
        Me.RadioGroup10.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sim"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não")})
        Me.RadioGroup10.Size = New System.Drawing.Size(201, 34)
        Me.RadioGroup10.TabIndex = 1
        '
        'GroupControl30
        '
        Me.GroupControl30.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl30.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl30.AppearanceCaption.Options.UseFont = True
        Me.GroupControl30.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl30.Controls.Add(Me.RadioGroup9)
        Me.GroupControl30.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl30.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl30.Name = "GroupControl30"
        Me.GroupControl30.Size = New System.Drawing.Size(205, 58)
        Me.GroupControl30.TabIndex = 3
        Me.GroupControl30.Text = "Imprimir Contrato"
        '
        'RadioGroup9
        '
        Me.RadioGroup9.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CredparametrosBindingSource, "fimpcontrato", True))
        Me.RadioGroup9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioGroup9.EnterMoveNextControl = True
        Me.RadioGroup9.Location = New System.Drawing.Point(2, 22)
        Me.RadioGroup9.Name = "RadioGroup9"
        Me.RadioGroup9.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioGroup9.Properties.Appearance.Options.UseFont = True
        Me.RadioGroup9.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sim"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não")})
        Me.RadioGroup9.Size = New System.Drawing.Size(201, 34)
        Me.RadioGroup9.TabIndex = 1
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.GroupControl35)
        Me.PanelControl5.Controls.Add(Me.GroupControl36)
        Me.PanelControl5.Controls.Add(Me.GroupControl37)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(2, 33)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(716, 62)
        Me.PanelControl5.TabIndex = 5
        '
        'GroupControl35
        '
        Me.GroupControl35.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl35.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl35.AppearanceCaption.Options.UseFont = True
        Me.GroupControl35.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl35.Controls.Add(Me.RadioGroup14)
        Me.GroupControl35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl35.Location = New System.Drawing.Point(412, 2)
        Me.GroupControl35.Name = "GroupControl35"
        Me.GroupControl35.Size = New System.Drawing.Size(302, 58)
        Me.GroupControl35.TabIndex = 2
        Me.GroupControl35.Text = "Tipo de Carnê"
        '
        'RadioGroup14
        '
        Me.RadioGroup14.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CredparametrosBindingSource, "modelocarne", True))
        Me.RadioGroup14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioGroup14.EnterMoveNextControl = True
        Me.RadioGroup14.Location = New System.Drawing.Point(2, 22)
        Me.RadioGroup14.Name = "RadioGroup14"
        Me.RadioGroup14.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioGroup14.Properties.Appearance.Options.UseFont = True
        Me.RadioGroup14.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "1"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "2"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "3")})
        Me.RadioGroup14.Size = New System.Drawing.Size(298, 34)
        Me.RadioGroup14.TabIndex = 3
        '
        'GroupControl36
        '
        Me.GroupControl36.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl36.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl36.AppearanceCaption.Options.UseFont = True
        Me.GroupControl36.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl36.Controls.Add(Me.RadioGroup13)
        Me.GroupControl36.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl36.Location = New System.Drawing.Point(207, 2)
        Me.GroupControl36.Name = "GroupControl36"
        Me.GroupControl36.Size = New System.Drawing.Size(205, 58)
        Me.GroupControl36.TabIndex = 3
        Me.GroupControl36.Text = "Tipo de Autorização"
        '
        'RadioGroup13
        '
        Me.RadioGroup13.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CredparametrosBindingSource, "modeloautorizacao", True))
        Me.RadioGroup13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioGroup13.EnterMoveNextControl = True
        Me.RadioGroup13.Location = New System.Drawing.Point(2, 22)
        Me.RadioGroup13.Name = "RadioGroup13"
        Me.RadioGroup13.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioGroup13.Properties.Appearance.Options.UseFont = True
        Me.RadioGroup13.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "1"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "2")})
        Me.RadioGroup13.Size = New System.Drawing.Size(201, 34)
        Me.RadioGroup13.TabIndex = 3
        '
        'GroupControl37
        '
        Me.GroupControl37.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl37.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl37.AppearanceCaption.Options.UseFont = True
        Me.GroupControl37.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl37.Controls.Add(Me.RadioGroup12)
        Me.GroupControl37.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl37.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl37.Name = "GroupControl37"
        Me.GroupControl37.Size = New System.Drawing.Size(205, 58)
        Me.GroupControl37.TabIndex = 0
        Me.GroupControl37.Text = "Tipo de Contrato"
        '
        'RadioGroup12
        '
        Me.RadioGroup12.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CredparametrosBindingSource, "modelocontrato", True))
        Me.RadioGroup12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioGroup12.EnterMoveNextControl = True
        Me.RadioGroup12.Location = New System.Drawing.Point(2, 22)
        Me.RadioGroup12.Name = "RadioGroup12"
        Me.RadioGroup12.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioGroup12.Properties.Appearance.Options.UseFont = True
        Me.RadioGroup12.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "1"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "2"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "3"), New DevExpress.XtraEditors.Controls.RadioGroupItem(4, "4")})
        Me.RadioGroup12.Size = New System.Drawing.Size(201, 34)
        Me.RadioGroup12.TabIndex = 2
        '
        'frmCredParametros
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(812, 633)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.NavBarControl1)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCredParametros"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Parâmetros Gerais de Crédito"
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl15.ResumeLayout(False)
        CType(Me.GroupControl41, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl41.ResumeLayout(False)
        CType(Me.RadioGroup19.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CredparametrosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCrediario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl17.ResumeLayout(False)
        CType(Me.GroupControl28, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl28.ResumeLayout(False)
        CType(Me.SpinEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroup7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl12.ResumeLayout(False)
        CType(Me.GroupControl25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl25.ResumeLayout(False)
        CType(Me.CalcEdit11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl13.ResumeLayout(False)
        CType(Me.CalcEdit10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl23.ResumeLayout(False)
        CType(Me.CalcEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl24.ResumeLayout(False)
        CType(Me.CalcEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl16.ResumeLayout(False)
        CType(Me.SpinEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl18.ResumeLayout(False)
        CType(Me.CalcEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl11.ResumeLayout(False)
        CType(Me.fraLimiteFixo2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraLimiteFixo2.ResumeLayout(False)
        CType(Me.GroupControl22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl22.ResumeLayout(False)
        CType(Me.CalcEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl20.ResumeLayout(False)
        CType(Me.CalcEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraLimiteFixo1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraLimiteFixo1.ResumeLayout(False)
        CType(Me.GroupControl21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl21.ResumeLayout(False)
        CType(Me.CalcEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl19.ResumeLayout(False)
        CType(Me.CalcEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl8.ResumeLayout(False)
        CType(Me.GroupControl54, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl54.ResumeLayout(False)
        CType(Me.RadioGroup22.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl14.ResumeLayout(False)
        CType(Me.SpinEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroup6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.GroupControl31, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl31.ResumeLayout(False)
        CType(Me.RadioGroup15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl10.ResumeLayout(False)
        CType(Me.SpinEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroup5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        CType(Me.SpinEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroup4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.SpinEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroup3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.CalcEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroup2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl27.ResumeLayout(False)
        CType(Me.GroupControl42, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl42.ResumeLayout(False)
        CType(Me.SpinEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.GroupControl43, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl43.ResumeLayout(False)
        CType(Me.GroupControl44, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl44.ResumeLayout(False)
        CType(Me.optConsisteCampos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl46, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl46.ResumeLayout(False)
        CType(Me.SpinEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl45, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl45.ResumeLayout(False)
        CType(Me.optValidarCelular.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GroupControl52, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl52.ResumeLayout(False)
        CType(Me.GroupControl55, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl55.ResumeLayout(False)
        CType(Me.SpinEdit11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl47, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl47.ResumeLayout(False)
        CType(Me.GroupControl48, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl48.ResumeLayout(False)
        CType(Me.GroupControl51, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl51.ResumeLayout(False)
        CType(Me.CalcEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroup20.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl49, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl49.ResumeLayout(False)
        CType(Me.GroupControl50, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl50.ResumeLayout(False)
        CType(Me.SpinEdit10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroup21.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.GroupControl53, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl53.ResumeLayout(False)
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        CType(Me.GroupControl58, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl58.ResumeLayout(False)
        CType(Me.RadioGroup25.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl29, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl29.ResumeLayout(False)
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.GroupControl40, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl40.ResumeLayout(False)
        CType(Me.RadioGroup18.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl34, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl34.ResumeLayout(False)
        CType(Me.RadioGroup8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl38, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl38.ResumeLayout(False)
        CType(Me.RadioGroup16.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl39, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl39.ResumeLayout(False)
        CType(Me.RadioGroup17.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl26.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl33, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl33.ResumeLayout(False)
        CType(Me.RadioGroup11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl32, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl32.ResumeLayout(False)
        CType(Me.RadioGroup10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl30.ResumeLayout(False)
        CType(Me.RadioGroup9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.GroupControl35, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl35.ResumeLayout(False)
        CType(Me.RadioGroup14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl36, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl36.ResumeLayout(False)
        CType(Me.RadioGroup13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl37, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl37.ResumeLayout(False)
        CType(Me.RadioGroup12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
