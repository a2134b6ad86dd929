' Puts the application's version into the About label's text on load.
Imports System.Windows.Forms

Public Class About

    Private Sub About_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Replaces every "VVV" in the label text.
        lbInfo.Text = Replace(lbInfo.Text, "VVV", Application.ProductVersion)
    End Sub
End Class
