''' <summary>
''' Re-enables FRM_CatturaPixel when this window closes; the load and text-change handlers are
''' empty.
''' </summary>
Public Class FRM_Info

    Private Sub FORM_info_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' This runs for every close reason, because e.CloseReason is never checked.
        FRM_CatturaPixel.Enabled = True
    End Sub

    Private Sub FORM_info_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

    End Sub
End Class
