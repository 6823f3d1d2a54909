''' <summary>
''' Lets the user edit the shared Main.SNotes text, copying it into the text box on load and writing
''' it back only from the OK handler.
''' </summary>
Public Class SetupNotes

    Private Sub SetupNotes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        tboxSetupNotes.Text = Main.SNotes
    End Sub
    Public Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Main.SNotes = tboxSetupNotes.Text
        Me.Close()
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Closing without assigning discards the edits and leaves Main.SNotes unchanged.
        Me.Close()
    End Sub
End Class
