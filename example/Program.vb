' The host's part only: runs the settings dialog as its window.
Module Program
    <System.STAThread>
    Sub Main()
        System.Windows.Forms.Application.Run(New StoneMonitor.Formsettings())
    End Sub
End Module
