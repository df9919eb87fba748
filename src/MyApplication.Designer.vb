Option Strict On
Option Explicit On


Namespace My

    Partial Friend Class MyApplication

        Private WithEvents MyDomain As System.AppDomain

        Private Function MyDomain_AssemblyResolve(ByVal sender As Object, ByVal args As System.ResolveEventArgs) As System.Reflection.Assembly Handles MyDomain.AssemblyResolve
            Return EmbeddedAssembly.GetAssembly(args.Name)
        End Function

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            MyDomain = System.AppDomain.CurrentDomain
            Me.IsSingleInstance = false
            Me.EnableVisualStyles = true
            Me.SaveMySettingsOnExit = true
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
            EmbeddedAssembly.Load("CaltaVio.C1.C1Excel.4.dll", "C1.C1Excel.4.dll")
            EmbeddedAssembly.Load("CaltaVio.C1.C1Pdf.4.dll", "C1.C1Pdf.4.dll")
            EmbeddedAssembly.Load("CaltaVio.C1.C1Report.4.dll", "C1.C1Report.4.dll")
            EmbeddedAssembly.Load("CaltaVio.C1.C1Word.4.dll", "C1.C1Word.4.dll")
            EmbeddedAssembly.Load("CaltaVio.C1.C1Zip.4.dll", "C1.C1Zip.4.dll")
            EmbeddedAssembly.Load("CaltaVio.C1.Win.4.dll", "C1.Win.4.dll")
            EmbeddedAssembly.Load("CaltaVio.C1.Win.BarCode.4.dll", "C1.Win.BarCode.4.dll")
            EmbeddedAssembly.Load("CaltaVio.C1.Win.Bitmap.4.dll", "C1.Win.Bitmap.4.dll")
            EmbeddedAssembly.Load("CaltaVio.C1.Win.C1BarCode.4.dll", "C1.Win.C1BarCode.4.dll")
            EmbeddedAssembly.Load("CaltaVio.C1.Win.C1Document.4.dll", "C1.Win.C1Document.4.dll")
            EmbeddedAssembly.Load("CaltaVio.C1.Win.C1DX.4.dll", "C1.Win.C1DX.4.dll")
            EmbeddedAssembly.Load("CaltaVio.C1.Win.C1Report.4.dll", "C1.Win.C1Report.4.dll")
            EmbeddedAssembly.Load("CaltaVio.C1.Win.ImportServices.4.dll", "C1.Win.ImportServices.4.dll")
            EmbeddedAssembly.Load("CaltaVio.Infragistics4.Shared.v19.1.dll", "Infragistics4.Shared.v19.1.dll")
            EmbeddedAssembly.Load("CaltaVio.Infragistics4.Win.Misc.v19.1.dll", "Infragistics4.Win.Misc.v19.1.dll")
            EmbeddedAssembly.Load("CaltaVio.Infragistics4.Win.SupportDialogs.v19.1.dll", "Infragistics4.Win.SupportDialogs.v19.1.dll")
            EmbeddedAssembly.Load("CaltaVio.Infragistics4.Win.UltraWinEditors.v19.1.dll", "Infragistics4.Win.UltraWinEditors.v19.1.dll")
            EmbeddedAssembly.Load("CaltaVio.Infragistics4.Win.UltraWinExplorerBar.v19.1.dll", "Infragistics4.Win.UltraWinExplorerBar.v19.1.dll")
            EmbeddedAssembly.Load("CaltaVio.Infragistics4.Win.UltraWinGrid.v19.1.dll", "Infragistics4.Win.UltraWinGrid.v19.1.dll")
            EmbeddedAssembly.Load("CaltaVio.Infragistics4.Win.UltraWinListView.v19.1.dll", "Infragistics4.Win.UltraWinListView.v19.1.dll")
            EmbeddedAssembly.Load("CaltaVio.Infragistics4.Win.UltraWinMaskedEdit.v19.1.dll", "Infragistics4.Win.UltraWinMaskedEdit.v19.1.dll")
            EmbeddedAssembly.Load("CaltaVio.Infragistics4.Win.UltraWinStatusBar.v19.1.dll", "Infragistics4.Win.UltraWinStatusBar.v19.1.dll")
            EmbeddedAssembly.Load("CaltaVio.Infragistics4.Win.UltraWinTabbedMdi.v19.1.dll", "Infragistics4.Win.UltraWinTabbedMdi.v19.1.dll")
            EmbeddedAssembly.Load("CaltaVio.Infragistics4.Win.UltraWinTabControl.v19.1.dll", "Infragistics4.Win.UltraWinTabControl.v19.1.dll")
            EmbeddedAssembly.Load("CaltaVio.Infragistics4.Win.UltraWinToolbars.v19.1.dll", "Infragistics4.Win.UltraWinToolbars.v19.1.dll")
            EmbeddedAssembly.Load("CaltaVio.Infragistics4.Win.UltraWinTree.v19.1.dll", "Infragistics4.Win.UltraWinTree.v19.1.dll")
            EmbeddedAssembly.Load("CaltaVio.Infragistics4.Win.v19.1.dll", "Infragistics4.Win.v19.1.dll")
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.My.MyProject.Forms.frmHaupt
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateSplashScreen()
            Me.SplashScreen = Global.My.MyProject.Forms.frmSplash
        End Sub

    End Class

End Namespace
