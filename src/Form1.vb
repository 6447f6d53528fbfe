Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents on these control fields lets a Handles clause bind a method to their events; the
    ''' designer-assigned numbers carry no order.
    ''' </summary>
    Friend WithEvents PictureBox182 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox179 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox178 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox177 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox180 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox181 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox187 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox190 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox191 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox162 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox176 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox161 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox175 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox158 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox169 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox171 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox156 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox157 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox151 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox172 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox173 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox150 As System.Windows.Forms.PictureBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    ''' <summary>
    ''' Button1_Click binds to this button's Click event through its Handles clause, which works
    ''' because the field is declared WithEvents.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents GetTheXBOX360VersionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Form2.Show uses the default form instance, so repeated clicks reuse one Form2 rather than
    ''' creating new ones. Hide keeps this form alive and undisposed, so the application keeps
    ''' running while only Form2 is visible.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form2.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' End stops the whole process at once, closing every form without running their own closing
    ''' events.
    ''' </summary>
    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs)
        End
    End Sub
End Class
