Partial Public Class Form2  ' Close App when we close the form2
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBox201 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox217 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox120 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox218 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox220 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox222 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox127 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox159 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox168 As System.Windows.Forms.PictureBox
    Friend WithEvents GetTheXBOX360VersionVerySoonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' End terminates the process immediately, so every open form, hidden ones included, goes away
    ''' and no later code in the closing sequence runs.
    ''' </summary>
    Private Sub Form2_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        End
    End Sub
    ' Pressing Button1 brings up Form1
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Form1 is reached through its Visual Basic default instance, so the same main-screen
        ' object is shown each time rather than a new one.
        Form1.Show()
        ' Hide rather than Close keeps this form alive for reuse and raises no FormClosing, so the
        ' application does not end.
        Me.Hide()
    End Sub
End Class
