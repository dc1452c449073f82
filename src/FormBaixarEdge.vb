''' <summary>
''' Setting Message1 writes LabelMessage's text, and clicking the link label passes that label's own
''' displayed text to ApriLink.
''' </summary>
Public Class FormBaixarEdge
    Public WriteOnly Property Message1() As String
        Set(value As String)
            LabelMessage.Text = value
        End Set
    End Property
    Private Sub LinkLabelBaixarEdge_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabelBaixarEdge.LinkClicked
        ApriLink(LinkLabelBaixarEdge.Text)
    End Sub
End Class
