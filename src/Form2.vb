''' <summary>
''' Holds an empty ListBox1 selection-changed handler, so selecting items takes no action.
''' </summary>
Public Class Form2


    Private Sub ListBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

    End Sub
End Class
