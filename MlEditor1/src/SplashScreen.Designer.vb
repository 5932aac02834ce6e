<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SplashScreen
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label_Product = New System.Windows.Forms.Label()
        Me.Label_Version = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label_Product
        '
        Me.Label_Product.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Product.Location = New System.Drawing.Point(12, 40)
        Me.Label_Product.Name = "Label_Product"
        Me.Label_Product.Size = New System.Drawing.Size(376, 36)
        Me.Label_Product.TabIndex = 0
        '
        'Label_Version
        '
        Me.Label_Version.Location = New System.Drawing.Point(14, 90)
        Me.Label_Version.Name = "Label_Version"
        Me.Label_Version.Size = New System.Drawing.Size(374, 20)
        Me.Label_Version.TabIndex = 1
        '
        'SplashScreen
        '
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(400, 150)
        Me.Controls.Add(Me.Label_Product)
        Me.Controls.Add(Me.Label_Version)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "SplashScreen"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label_Product As System.Windows.Forms.Label
    Friend WithEvents Label_Version As System.Windows.Forms.Label
End Class
