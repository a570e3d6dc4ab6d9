' Stands in for the DevExpress library (not served by any registry): skins, look and feel and the splash screen manager.
Namespace DevExpress.Skins
    ' Keeps the skin assemblies registered; this stand-in draws plain WinForms controls.
    Public Class SkinManager
        Public Shared ReadOnly Property [Default] As New SkinManager
        Public Shared Property FormSkinsEnabled As Boolean
        Public ReadOnly Property Assemblies As New List(Of Reflection.Assembly)
        Public Sub RegisterAssembly(assembly As Reflection.Assembly)
            If Not Assemblies.Contains(assembly) Then Assemblies.Add(assembly)
        End Sub
        Public Shared Sub EnableFormSkins()
            ' Only sets the flag. No form gets a skinned title bar, as it would with DevExpress.
            FormSkinsEnabled = True
        End Sub
    End Class
End Namespace

Namespace DevExpress.UserSkins
    Public Class BonusSkins
    End Class
End Namespace

Namespace DevExpress.LookAndFeel
    Public Enum LookAndFeelStyle
        Flat
        UltraFlat
        Style3D
        Office2003
        Skin
    End Enum
    Public Class UserLookAndFeel
        Public Shared ReadOnly Property [Default] As New UserLookAndFeel
        Public Property SkinName As String = ""
        Public Property Style As LookAndFeelStyle = LookAndFeelStyle.Skin
        Public Property UseDefaultLookAndFeel As Boolean = True
        Public Sub SetSkinStyle(skinName As String)
            Me.SkinName = skinName
        End Sub
        Public Sub SetSkinStyle(skinName As String, palette As String)
            ' The palette argument is ignored and no skin is painted. DevExpress applies the named
            ' skin and palette.
            Me.SkinName = skinName
        End Sub
    End Class
    Public Class DefaultLookAndFeel
        Inherits ComponentModel.Component
        Public Sub New()
        End Sub
        Public Sub New(container As ComponentModel.IContainer)
            container?.Add(Me)
        End Sub
        Public ReadOnly Property LookAndFeel As UserLookAndFeel
            Get
                Return UserLookAndFeel.Default
            End Get
        End Property
    End Class
End Namespace

Namespace DevExpress.XtraSplashScreen
    ' Shows one waiting form at a time, on the calling thread.
    Public Class SplashScreenManager
        Private Shared wForm As Form
        Public Shared ReadOnly Property IsSplashFormVisible As Boolean
            Get
                Return wForm IsNot Nothing AndAlso Not wForm.IsDisposed
            End Get
        End Property
        Public Shared Sub ShowForm(type As Type)
            ShowForm(Nothing, type, False, False, False)
        End Sub
        Public Shared Sub ShowForm(parent As Form, type As Type)
            ShowForm(parent, type, False, False, False)
        End Sub
        ''' <summary>
        ''' The fade flags are ignored: the form appears and closes at once, with no fade in or out
        ''' as in DevExpress.
        ''' </summary>
        Public Shared Sub ShowForm(parent As Form, type As Type, useFadeIn As Boolean, useFadeOut As Boolean, throwExceptionIfAlreadyOpened As Boolean)
            If IsSplashFormVisible Then
                If throwExceptionIfAlreadyOpened Then Throw New InvalidOperationException("Splash form has already been opened")
                Return
            End If
            wForm = CType(Activator.CreateInstance(type), Form)
            wForm.StartPosition = FormStartPosition.CenterScreen
            wForm.ShowInTaskbar = False
            wForm.TopMost = True
            wForm.Show()
            wForm.Refresh()
            Application.DoEvents()
        End Sub
        Public Shared Sub CloseForm()
            CloseForm(False)
        End Sub
        Public Shared Sub CloseForm(throwExceptionIfAlreadyClosed As Boolean)
            If Not IsSplashFormVisible Then
                If throwExceptionIfAlreadyClosed Then Throw New InvalidOperationException("Splash form was not opened")
                Return
            End If
            wForm.Close()
            wForm.Dispose()
            wForm = Nothing
        End Sub
    End Class
    Public Class SplashScreen
        Inherits XtraEditors.XtraForm
        Public Sub New()
            FormBorderStyle = FormBorderStyle.None
        End Sub
        Public Overridable Sub ProcessCommand(cmd As [Enum], arg As Object)
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraWaitForm
    Public Class WaitForm
        Inherits XtraEditors.XtraForm
        Public Overridable Sub ProcessCommand(cmd As [Enum], arg As Object)
        End Sub
    End Class
    ' A caption, a description and a moving bar.
    Public Class ProgressPanel
        Inherits XtraEditors.PanelControl
        Private ReadOnly wBarra As New ProgressBar With {.Style = ProgressBarStyle.Marquee, .Dock = DockStyle.Bottom, .Height = 12}
        Private ReadOnly wRotulo As New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter}
        Public Sub New()
            Controls.Add(wRotulo)
            Controls.Add(wBarra)
        End Sub
        ''' <summary>
        ''' Neither appearance is ever applied to the label, so fonts and colours set on them have
        ''' no effect, unlike in the DevExpress panel.
        ''' </summary>
        Public ReadOnly Property AppearanceCaption As New Utils.AppearanceObject
        Public ReadOnly Property AppearanceDescription As New Utils.AppearanceObject
        Private wCaption As String = "", wDescricao As String = ""
        Public Property Caption As String
            Get
                Return wCaption
            End Get
            Set(value As String)
                wCaption = value : wRotulo.Text = wCaption & vbCrLf & wDescricao
            End Set
        End Property
        Public Property Description As String
            Get
                Return wDescricao
            End Get
            Set(value As String)
                wDescricao = value : wRotulo.Text = wCaption & vbCrLf & wDescricao
            End Set
        End Property
        Public Property ImageHorzOffset As Integer
    End Class
End Namespace
