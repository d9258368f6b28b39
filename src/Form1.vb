''' <summary>
''' A StrataFrame standard form that closes itself whenever Button1 is clicked.
''' </summary>
Public Class Form1
    Inherits MicroFour.StrataFrame.UI.Windows.Forms.StandardForm

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
