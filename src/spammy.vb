''' <summary>
''' A form that takes its bounds through reposition and, on each tmr_main tick, repaints its
''' background from three Form1.getRand values.
''' </summary>
Public Class spammy

    Private Sub tmr_main_Tick(sender As Object, e As EventArgs) Handles tmr_main.Tick
        recolor()
    End Sub
    Sub reposition(x As Integer, y As Integer, width As Integer, height As Integer)
        Me.Bounds = New Rectangle(x, y, width, height)
    End Sub
    Sub recolor()
        Me.BackColor = Color.FromArgb(Form1.getRand(), Form1.getRand(), Form1.getRand())
    End Sub
End Class
