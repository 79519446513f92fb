''' <summary>
''' Help window with two link labels; clicking either one marks it visited and passes an address to
''' the operating system shell, which opens a web page or a new email.
''' </summary>
Public Class DCHelp

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkLabel1.LinkVisited = True
        System.Diagnostics.Process.Start("http://www.example-motion.example/products/structural-aluminum.html")

    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        LinkLabel2.LinkVisited = True
        System.Diagnostics.Process.Start("mailto:quotes@example-motion.example")

    End Sub

End Class
