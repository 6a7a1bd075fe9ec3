''' <summary>
''' Fills the label with the product name and the first three characters of the version when the
''' form loads.
''' </summary>
Public Class FrmAbout

  Private Sub FrmAbout_Load(sender As Object, e As EventArgs) Handles Me.Load

    LblProduct.Text = Application.ProductName & " " & Strings.Left(Application.ProductVersion, 3)

  End Sub

End Class
