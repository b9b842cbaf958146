''' <summary>
''' Shows an about box whose labels take the product name and version from the assembly info on
''' load; OK closes it.
''' </summary>
Public Class et_about

    ' FORM: LOAD
    Private Sub et_about_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lbl_product.Text = My.Application.Info.ProductName
        lbl_version.Text = "Version " & My.Application.Info.Version.ToString
    End Sub

    ' BUTTON: OK
    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        Me.Close()
    End Sub

End Class
