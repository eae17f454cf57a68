Option Strict On
Option Explicit On


Namespace My

    ' The start of the program: the application framework opens Form1 as the main window.
    Partial Friend Class MyApplication

        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = True
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.MLT2_VB.Form1
        End Sub

        ' Mono draws no text in a Popup-style label (Form1's Label6, the default printer) with the
        ' newer text rendering, so the program keeps GDI+ text rendering.
        Protected Shared Shadows ReadOnly Property UseCompatibleTextRendering() As Boolean
            Get
                Return True
            End Get
        End Property

    End Class
End Namespace
