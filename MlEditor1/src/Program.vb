' Starts the app by passing the main form to SplashScreen.ShowSplash, pausing 1.5 seconds, running
' the form, then saving settings.
Option Explicit On
Imports System.Windows.Forms
Public Module Program
    <STAThread()> Public Sub Main()
        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(False)
        Dim MainForm As FormMain = My.Forms.FormMain
        SplashScreen.ShowSplash(MainForm)
        System.Threading.Thread.Sleep(1500)
        Application.Run(MainForm)
        ' Reached only once Application.Run returns after the main form closes.
        My.Settings.Save()
    End Sub
End Module
