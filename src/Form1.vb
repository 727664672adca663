''' <summary>
''' On load, anchors the main panel and two extra panels so resizing the form stretches or moves
''' them, and opens a web page when the link label is clicked.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Anchoring left, right and bottom keeps this panel at the bottom edge while it widens
        ' with the form.
        FacebookExtraPanel3.Anchor = AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Bottom
        FacebookExtraPanel4.Anchor = AnchorStyles.Right Or AnchorStyles.Bottom

        ' With all four edges anchored, this panel grows in both directions as the form resizes.
        FacebookPanel1.Anchor = AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Top Or AnchorStyles.Bottom

    End Sub
    Private Sub FacebookButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FacebookButton1.Click
    End Sub
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start("http://vellalin.example/Blog")
    End Sub

End Class
