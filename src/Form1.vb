''' <summary>
''' Main window: each label opens one of the other windows as its default instance.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Show acts on the default instance, so repeated clicks reuse the one Form11 object rather
    ''' than opening new windows.
    ''' </summary>
    Private Sub Label1_Click(sender As System.Object, e As System.EventArgs) Handles Label1.Click
        Form11.Show()
    End Sub

    Private Sub Label3_Click(sender As System.Object, e As System.EventArgs) Handles Label3.Click
        Form8.Show()
    End Sub

    Private Sub Label4_Click(sender As System.Object, e As System.EventArgs) Handles Label4.Click
        Form5.Show()
    End Sub

    Private Sub Label5_Click(sender As System.Object, e As System.EventArgs) Handles Label5.Click
        Form3.Show()
    End Sub

    Private Sub Label6_Click(sender As System.Object, e As System.EventArgs) Handles Label6.Click
        Form2.Show()
    End Sub

    ''' <summary>
    ''' Each tick empties the temp folder through Form8's shared CleanTemp, so cleaning runs while
    ''' Timer1 is enabled even if Form8 was never shown.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        Form8.CleanTemp()
    End Sub
End Class
