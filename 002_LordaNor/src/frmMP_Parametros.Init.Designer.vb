Partial Class frmMP_Parametros

    'Controles declarados nas outras partes e que nenhuma delas criava.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Me.sairButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmbStatusB = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.cmbStatusD = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.cmbStatusE = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.cmbStatusG = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.cmbRegra = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtChave = New DevExpress.XtraEditors.TextEdit()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txtHostname = New DevExpress.XtraEditors.TextEdit()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txtPorta = New DevExpress.XtraEditors.TextEdit()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CalcEdit1 = New DevExpress.XtraEditors.CalcEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.RadioGroup1 = New DevExpress.XtraEditors.RadioGroup()
        Me.btnListarHist = New DevExpress.XtraEditors.SimpleButton()
        Me.btnToken = New DevExpress.XtraEditors.SimpleButton()
        Me.txtMensagem = New DevExpress.XtraEditors.MemoEdit()
        Me.btnRefresh = New DevExpress.XtraEditors.SimpleButton()
        Me.mmoMsgs = New DevExpress.XtraEditors.MemoEdit()
        Me.chkExcel = New DevExpress.XtraEditors.CheckEdit()
        Me.optLiveLicense = New DevExpress.XtraEditors.RadioGroup()
        Me.btnRefreshLog = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtseparador = New DevExpress.XtraEditors.TextEdit()
        Me.sairButton1.Name = "sairButton1"
        Me.cmbStatusB.Name = "cmbStatusB"
        Me.cmbStatusD.Name = "cmbStatusD"
        Me.cmbStatusE.Name = "cmbStatusE"
        Me.cmbStatusG.Name = "cmbStatusG"
        Me.cmbRegra.Name = "cmbRegra"
        Me.txtChave.Name = "txtChave"
        Me.Label33.Name = "Label33"
        Me.txtHostname.Name = "txtHostname"
        Me.Label34.Name = "Label34"
        Me.txtPorta.Name = "txtPorta"
        Me.Label35.Name = "Label35"
        Me.TextEdit1.Name = "TextEdit1"
        Me.Label5.Name = "Label5"
        Me.CalcEdit1.Name = "CalcEdit1"
        Me.Label4.Name = "Label4"
        Me.RadioGroup1.Name = "RadioGroup1"
        Me.btnListarHist.Name = "btnListarHist"
        Me.btnToken.Name = "btnToken"
        Me.txtMensagem.Name = "txtMensagem"
        Me.btnRefresh.Name = "btnRefresh"
        Me.mmoMsgs.Name = "mmoMsgs"
        Me.chkExcel.Name = "chkExcel"
        Me.optLiveLicense.Name = "optLiveLicense"
        Me.btnRefreshLog.Name = "btnRefreshLog"
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.Label2.Name = "Label2"
        Me.txtseparador.Name = "txtseparador"
    End Sub

End Class
