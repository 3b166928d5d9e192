''' <summary>
''' Form whose Load handler, run when the form first opens, does nothing.
''' </summary>
Public Class frmEditRecipe

    Private Sub frmEditRecipe_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
