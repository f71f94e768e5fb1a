''' <summary>
''' On load, labels the form with the product name and, below, its version.
''' </summary>
Public Class AboutForm

    Private Sub AboutForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblProduct.Text = My.Application.Info.ProductName & vbCrLf & "Version " & My.Application.Info.Version.ToString
    End Sub

End Class
