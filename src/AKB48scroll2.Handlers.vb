' Shows a random picture and caption taken from numbered controls, paints the form a random
' colour, and slides the picture in from a random edge to the centre. sen picks an index, copies
' that pair, places p1 just off one edge and starts that edge's timer; each tick calls slide until
' it stops the timer. Clicking the picture halts all four timers before calling sen again. Other
' handlers open a link, open a text file beside the program, or restart the program.
Partial Public Class AKB48scroll2
    Inherits System.Windows.Forms.Form

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkLabel1.LinkVisited = True
        System.Diagnostics.Process.Start("http://author-site.example/")
    End Sub
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        ' Closes this form first, then starts the executable from the startup folder again, which
        ' restarts the program.
        Me.Close()
        System.Diagnostics.Process.Start(Application.StartupPath & "\AKB48scroll2.exe")
    End Sub
    Private Sub yonde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles yonde.Click
        Dim path As String
        path = Application.StartupPath & "\読んでね.txt" '解説書へのパスです☆
        System.Diagnostics.Process.Start(path)
    End Sub
    Private Sub p1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p1.Click
        ' sen enables only one timer, so clearing all four keeps a leftover timer from moving p1
        ' along another axis.
        Timer1.Enabled = False
        Timer2.Enabled = False
        Timer3.Enabled = False
        Timer4.Enabled = False
        Call sen()
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The target centres p1 horizontally: a form 800 wide and p1 200 wide give 300.
        p1.Left = slide(p1.Left, Me.Width / 2 - p1.Width / 2, Timer1)
    End Sub
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        p1.Left = slide(p1.Left, Me.Width / 2 - p1.Width / 2, Timer2)
    End Sub
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        p1.Top = slide(p1.Top, Me.Height / 2 - p1.Height / 2, Timer3)
    End Sub
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        p1.Top = slide(p1.Top, Me.Height / 2 - p1.Height / 2, Timer4)
    End Sub
    ' Moves pos 10 pixels toward the centre; at the centre, never past it, the timer stops.
    Private Function slide(ByVal pos As Integer, ByVal centre As Integer, ByVal t As Timer) As Integer
        ' With pos 295 and centre 300 the gap is 5, so it snaps to 300 rather than overshooting to
        ' 305.
        If Math.Abs(centre - pos) <= 10 Then
            t.Enabled = False
            Return centre
        End If
        Return pos + 10 * Math.Sign(centre - pos)
    End Function
    Private Sub randomBackColor()
        Randomize()
        ' Int(256 * Rnd()) gives 0 to 255, the range Color.FromArgb accepts per channel.
        Dim r As Integer = Int(256 * Rnd())
        rn.Text = r
        Randomize()
        Dim g As Integer = Int(256 * Rnd())
        gn.Text = g
        Randomize()
        Dim b As Integer = Int(256 * Rnd())
        bn.Text = b

        Me.BackColor = Color.FromArgb(r, g, b)
    End Sub
    Private Sub sen()
        Randomize()
        ' The index runs from 1 to 67, so controls a1 to a67 and c1 to c67 must exist or the
        ' lookup returns Nothing.
        Dim ra As Integer = Int(67 * Rnd()) + 1
        p1.BackgroundImage = Me.Controls("a" & ra).BackgroundImage
        ca.Text = Me.Controls("c" & ra).Text
        Call randomBackColor()
        Randomize()
        Dim rs As Integer = Int(4 * Rnd()) + 1
        hoko.Text = rs
        ' Cases 1 to 4 start p1 off the left, right, top and bottom edges.
        Select Case rs
            Case 1
                p1.Left = 0 - Me.p1.Width
                p1.Top = Me.Height / 2 - p1.Height / 2
                Timer1.Enabled = True
            Case 2
                p1.Left = Me.Width
                p1.Top = Me.Height / 2 - p1.Height / 2
                Timer2.Enabled = True
            Case 3
                p1.Left = Me.Width / 2 - p1.Width / 2
                p1.Top = 0 - Me.p1.Height
                Timer3.Enabled = True
            Case 4
                p1.Left = Me.Width / 2 - p1.Width / 2
                p1.Top = Me.Height
                Timer4.Enabled = True
        End Select
    End Sub
End Class
