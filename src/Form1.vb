' When the form first loads, its tree view is set to highlight whole rows on selection.
Option Strict On
Option Explicit On
Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TreeView1.FullRowSelect = True
    End Sub
End Class
