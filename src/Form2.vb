''' <summary>
''' Clicking the form's link opens the default mail client with a prefilled recipient and subject.
''' </summary>
Public Class Form2
    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Marks the link as visited so it is drawn in the visited-link colour.
        LinkLabel1.LinkVisited = True
        System.Diagnostics.Process.Start("mailto:support@mail.example" + "?subject=בקשר לתוכנת ההקראה להגהת סתם")
    End Sub
End Class
