''' <summary>
''' Shows the program's product name and its version after a Russian prefix, and closes from its
''' button.
''' </summary>
Public Class FormAbout

    Private Sub FormAbout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.LabelProduct.Text = Application.ProductName
        Me.LabelVersion.Text = "Версия " + Application.ProductVersion
    End Sub

    Private Sub ButtonClose_Click(sender As Object, e As EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub
End Class
