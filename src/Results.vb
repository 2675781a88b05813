''' <summary>
''' Shows the figures and the report that Form1.Button3_Click writes into this form. Button3_Click
''' disables Form1, so closing this form enables it again.
''' </summary>
Public Class Results

    Private Sub Results_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Form1.Enabled = True
    End Sub

End Class
