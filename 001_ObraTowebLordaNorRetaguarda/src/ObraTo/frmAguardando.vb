Namespace Global.ObraTo
' The waiting form that exibir_aguardando shows through SplashScreenManager while a connection is tried.
Public Class frmAguardando
    Inherits DevExpress.XtraWaitForm.WaitForm

    Friend WithEvents ProgressPanel1 As DevExpress.XtraWaitForm.ProgressPanel

    Public Sub New()
        ProgressPanel1 = New DevExpress.XtraWaitForm.ProgressPanel()
        ProgressPanel1.Caption = "Aguarde..."
        ProgressPanel1.Dock = DockStyle.Fill
        ClientSize = New Size(246, 73)
        Controls.Add(ProgressPanel1)
        FormBorderStyle = FormBorderStyle.None
        ShowInTaskbar = False
        StartPosition = FormStartPosition.CenterScreen
    End Sub
End Class
End Namespace
