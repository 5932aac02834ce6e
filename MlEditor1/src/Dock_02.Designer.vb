Imports MlIDE

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dock_02
    Inherits WeifenLuo.WinFormsUI.Docking.DockContent

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dock_02))
        Me.EditorFooty1 = New MlIDE.EditorFooty
        Me.SuspendLayout()
        '
        'EditorFooty1
        '
        Me.EditorFooty1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EditorFooty1.Location = New System.Drawing.Point(1, 1)
        Me.EditorFooty1.Name = "EditorFooty1"
        Me.EditorFooty1.Size = New System.Drawing.Size(569, 497)
        Me.EditorFooty1.TabIndex = 0
        '
        'Dock_02
        '
        Me.BackColor = System.Drawing.SystemColors.ControlDark
        Me.ClientSize = New System.Drawing.Size(571, 499)
        Me.Controls.Add(Me.EditorFooty1)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Dock_02"
        Me.Padding = New System.Windows.Forms.Padding(1)
        Me.Text = "Untitled"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents EditorFooty1 As MlIDE.EditorFooty
End Class
