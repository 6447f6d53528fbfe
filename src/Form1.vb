Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents on these control fields lets a Handles clause bind a method to their events; the
    ''' designer-assigned numbers carry no order.
    ''' </summary>
    Friend WithEvents PictureBox182 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' None of these PictureBox fields holds a control just by being declared; each stays Nothing
    ''' until a control is assigned to it, so any code that reads one earlier throws a
    ''' NullReferenceException.
    ''' </summary>
    Friend WithEvents PictureBox179 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox178 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox177 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox180 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox181 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox187 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox190 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox191 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A field declared WithEvents compiles to a property whose setter detaches handlers from the
    ''' old value and attaches them to the new one, so each assignment costs slightly more than
    ''' assigning a plain field.
    ''' </summary>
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
    ''' <summary>
    ''' Friend access lets any code in the same assembly reach this label, including other forms
    ''' such as Form2, not only code in this class.
    ''' </summary>
    Friend WithEvents Label19 As System.Windows.Forms.Label
    ''' <summary>
    ''' Button1_Click binds to this button's Click event through its Handles clause, which works
    ''' because the field is declared WithEvents.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' The order of these declarations has no effect on where controls are drawn or which overlaps
    ''' which. Position comes from each control's Location, and stacking comes from its index in the
    ''' form's Controls collection.
    ''' </summary>
    Friend WithEvents Label20 As System.Windows.Forms.Label
    ''' <summary>
    ''' Declaring a menu item does not place it anywhere. It appears only once it is added to a
    ''' MenuStrip's Items or to a parent item's DropDownItems.
    ''' </summary>
    Friend WithEvents GetTheXBOX360VersionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' This MenuStrip and the menu item above are not linked by being declared together. Any link
    ''' is made by adding the item to the strip's Items collection.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    ''' <summary>
    ''' A Handles clause names the field, not the control's Name property. Renaming one of these
    ''' fields therefore breaks, at compile time, every Handles clause that names it, just as
    ''' Button1_Click below would break if Button1 were renamed.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' Assigning a different PictureBox to a WithEvents field moves every Handles binding to the
    ''' new control. The old control, even if it stays on screen, no longer raises events into this
    ''' form's handlers.
    ''' </summary>
    Friend WithEvents PictureBox46 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox30 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox29 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox36 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox37 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox38 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox39 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox40 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox42 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox44 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox45 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox26 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox27 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox28 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox31 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox32 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Fields such as PictureBox10 through PictureBox1 are separate members, not an array. Code
    ''' that must treat them as a group has to name each one or walk the form's Controls collection.
    ''' </summary>
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox41 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox56 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox57 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox58 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox63 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox70 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox83 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox84 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox87 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox96 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox102 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox103 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox112 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox118 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox121 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox124 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox131 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox132 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox143 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox144 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox147 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox149 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A Label, like each PictureBox here, is a child control. It is disposed along with the form
    ''' when the form is disposed, so nothing here needs to dispose it separately.
    ''' </summary>
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox88 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox89 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox86 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox81 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox82 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox80 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox85 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' A PictureBox keeps a reference to its Image for as long as the control lives. Hiding this
    ''' form therefore does not free those images, because a hidden form is not disposed.
    ''' </summary>
    Friend WithEvents PictureBox52 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox71 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox72 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox73 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox74 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox51 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox67 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox68 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox69 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PictureBox47 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox48 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox49 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox50 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox43 As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PictureBox59 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox60 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox61 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox62 As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PictureBox90 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox92 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox93 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox94 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox95 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox91 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox97 As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PictureBox101 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox104 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox105 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox106 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox107 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox108 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox113 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox114 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox115 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Assigning Nothing to one of these WithEvents fields detaches its Handles bindings without
    ''' removing the control from the form. The control stays visible but stops reaching this form's
    ''' handlers.
    ''' </summary>
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents PictureBox116 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox117 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox119 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox126 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox142 As System.Windows.Forms.PictureBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents PictureBox122 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox123 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox125 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox120 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox133 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox134 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox135 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox136 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox137 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox127 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox128 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox129 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox130 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox141 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox145 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox146 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox148 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox155 As System.Windows.Forms.PictureBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents PictureBox159 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox160 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox163 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox164 As System.Windows.Forms.PictureBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents PictureBox168 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox174 As System.Windows.Forms.PictureBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents PictureBox188 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox189 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox194 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox198 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox200 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox202 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox203 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox204 As System.Windows.Forms.PictureBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents PictureBox212 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox213 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox214 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox215 As System.Windows.Forms.PictureBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents PictureBox221 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox219 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox209 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox210 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox211 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox216 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox205 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox183 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Assigning a control to a field does not put it on screen. A control shows only once it is in
    ''' the Controls collection of this form or of a container on it.
    ''' </summary>
    Friend WithEvents PictureBox199 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Form2.Show uses the default form instance, so repeated clicks reuse one Form2 rather than
    ''' creating new ones. Hide keeps this form alive and undisposed, so the application keeps
    ''' running while only Form2 is visible.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Show is non-modal and returns at once, so the Hide on the next line runs while Form2 is
        ' already open. ShowDialog would instead block here until Form2 closed and leave this form
        ' visible beneath it. If Form2's default instance was closed earlier and so disposed,
        ' naming Form2 again yields a fresh instance whose state starts over.
        Form2.Show()
        ' Hide only sets Visible to False and raises no FormClosing, so the End handler below runs
        ' only when this form itself is closed. Calling Show first keeps a window on screen
        ' throughout the swap, and focus moves to Form2 rather than falling back to no window.
        Me.Hide()
    End Sub

    ''' <summary>
    ''' End stops the whole process at once, closing every form without running their own closing
    ''' events.
    ''' </summary>
    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        End
    End Sub
End Class
