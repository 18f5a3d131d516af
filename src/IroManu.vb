''' <summary>
''' Animates five labels as a repeating highlight that steps from move1 to move5. Timer1 ticks every
''' 100 ms and drives the whole animation, and Passtime is the shared tick count that picks each
''' color step. Each pass has a slow sweep of one label per second, then a fast sweep of one label
''' per tick, then a pause before the count restarts.
''' </summary>
Public Class IroManu

    ''' <summary>
    ''' Ticks since the cycle began; at 100 ms a tick, 10 ticks is one second.
    ''' </summary>
    Dim Passtime As Integer = 0

    Private Sub IroManu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Timer1.Interval = 100
        Timer1.Start()

    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Stops the ticks so no color step runs after the form closes.
        Timer1.Stop()
        Me.Close()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Passtime += 1
        If Passtime = 10 Then
            move1.ForeColor = Color.White
        End If
        If Passtime = 20 Then
            move1.ForeColor = Color.RoyalBlue
            move2.ForeColor = Color.White
        End If
        If Passtime = 30 Then
            move2.ForeColor = Color.RoyalBlue
            move3.ForeColor = Color.White
        End If
        If Passtime = 40 Then
            move3.ForeColor = Color.RoyalBlue
            move4.ForeColor = Color.White
        End If
        If Passtime = 50 Then
            move4.ForeColor = Color.RoyalBlue
            move5.ForeColor = Color.White
        End If
        If Passtime = 60 Then
            move5.ForeColor = Color.RoyalBlue
        End If

        ' The second sweep moves one label per tick (100 ms), ten times faster than the first.
        If Passtime = 71 Then
            move1.ForeColor = Color.White
        End If
        If Passtime = 72 Then
            move1.ForeColor = Color.RoyalBlue
            move2.ForeColor = Color.White
        End If
        If Passtime = 73 Then
            move2.ForeColor = Color.RoyalBlue
            move3.ForeColor = Color.White
        End If
        If Passtime = 74 Then
            move3.ForeColor = Color.RoyalBlue
            move4.ForeColor = Color.White
        End If
        If Passtime = 75 Then
            move4.ForeColor = Color.RoyalBlue
            move5.ForeColor = Color.White
        End If
        If Passtime = 76 Then
            move5.ForeColor = Color.RoyalBlue
        End If
        ' The tick that reaches 88 resets the count to 0, so the next tick is 1 and the cycle
        ' repeats every 88 ticks (8.8 s).
        If Passtime > 87 Then
            Passtime = 0
        End If
    End Sub
End Class
