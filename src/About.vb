''' <summary>
''' Closes itself from one button, and opens the same fixed web address in the default browser from
''' both the link label and a second button; the load handler does nothing.
''' </summary>
Public Class About

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://www.pelvavotec.example")
    End Sub

    Private Sub About_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Same address as the link label, so a change to one needs the same change here.
        System.Diagnostics.Process.Start("http://www.pelvavotec.example")
    End Sub
End Class
