''' <summary>
''' Holds one UserServicesClient, created when each frmRecipeViewer instance is constructed.
''' </summary>
Public Class frmRecipeViewer
    Private recipeService As New PresentationServiceReference.UserServicesClient

    Private Sub frmRecipeViewer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub


End Class
