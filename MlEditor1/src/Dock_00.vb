''' <summary>
''' Shows this form's screen position in Label1 on every Timer1 tick.
''' </summary>
Public Class Dock_00
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Me.Label1.Text = String.Format("Posision = x:{0}, y:{1}", Me.Location.X, Me.Location.Y)

    End Sub
End Class
