''' <summary>
''' Keeps the info text hidden until the details button is clicked, then swaps the button for the
''' text; the close button ends the whole application.
''' </summary>
Public Class frmMain
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Application.Exit()

    End Sub

    Private Sub cmdDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDetails.Click
        ' Hiding the button makes the reveal one-way, since nothing in this form shows it again.
        cmdDetails.Visible = False
        txtInfo.Visible = True
    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtInfo.Visible = False
    End Sub
End Class
