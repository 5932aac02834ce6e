''' <summary>
''' A pane that FormMain creates with the others; nothing shows it or places controls on it yet.
''' </summary>
Public Class Dock_08
    Inherits WeifenLuo.WinFormsUI.Docking.DockContent
End Class
