''' <summary>
''' WPF application class that exposes assembly metadata through Info, and a shared DoEvents that
''' pumps the Windows Forms message queue so pending messages run mid-handler.
''' </summary>
Friend Class Application
    Inherits System.Windows.Application

    Friend ReadOnly Property Info() As Global.Microsoft.VisualBasic.ApplicationServices.AssemblyInfo
        <Global.System.Diagnostics.DebuggerHiddenAttribute()> _
        Get
            Return New Global.Microsoft.VisualBasic.ApplicationServices.AssemblyInfo(Global.System.Reflection.Assembly.GetExecutingAssembly())
        End Get
    End Property

    Friend Shared Sub DoEvents()
        System.Windows.Forms.Application.DoEvents()
    End Sub
End Class
