''' <summary>
''' Shows the product name and, below it, the assembly version on load.
''' </summary>
Public Class frmabout

    Private Sub frmabout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = My.Application.Info.ProductName & vbNewLine & "Version " & My.Application.Info.Version.ToString
    End Sub
End Class
